''' <summary>
''' Form for entering steel and concrete properties, deriving design values from them and storing
''' everything in shared NI_G_M_ variables. Typing a mean strength recomputes the derived boxes on
''' each text change, and a key filter keeps the concrete field numeric with a comma as decimal
''' separator. Leaving a field (Validated) copies its text and derived boxes into the shared
''' variables, or clears the field if the text does not convert. The save button moves focus through
''' every box so those Validated handlers run, then hides the form only when no box is empty.
''' </summary>
Public Class FRM_NI_Materiali

#Region "Inizializzazione variabili"

#End Region

#Region "Modifica caratteristiche acciaio"

    '********************************************************************************
    'CARATTERISTICHE ACCIAIO
    '********************************************************************************
    Private Sub TB_fym_TextChanged(sender As Object, e As EventArgs) Handles TB_fym.TextChanged
        Try
            ' Non-numeric or empty text throws here; the empty Catch leaves TB_fyd and NI_G_M_fyd
            ' as they were.
            Dim fym As Double = Convert.ToDouble(TB_fym.Text)
            ' The design yield divides the mean by NFC_Global times 1.15, e.g. fym 450 with
            ' NFC_Global 1 gives 391.30.
            Dim fyd As Double = fym / (NFC_Global * 1.15)
            TB_fyd.Text = fyd.ToString("N2")
            NI_G_M_fyd = fyd
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TB_fym_Validated(sender As Object, e As EventArgs) Handles TB_fym.Validated
        Try
            NI_G_M_fym = Convert.ToDouble(TB_fym.Text)
            ' Reads fyd back from its box, so it holds the two-decimal rounded value, not the
            ' exact quotient.
            NI_G_M_fyd = Convert.ToDouble(TB_fyd.Text)
        Catch ex As Exception
            TB_fym.Text = ""
        End Try
    End Sub
    Private Sub TB_Es_Validated(sender As Object, e As EventArgs) Handles TB_Es.Validated
        Try
            NI_G_M_Es = Convert.ToDouble(TB_Es.Text)
        Catch ex As Exception
            TB_Es.Text = ""
        End Try
    End Sub

#End Region

#Region "Modifica caratteristiche del Cls"

    Private Sub TB_fcm_TextChanged(sender As Object, e As EventArgs) Handles TB_fcm.TextChanged
        Try
            Dim fcm_load As Double = Convert.ToDouble(TB_fcm.Text)

            Dim fctm_calc As Double
            ' Example: fcm 30 gives 0.3 × 30^(2/3) ≈ 2.90.
            fctm_calc = 0.3 * fcm_load ^ (2.0 / 3.0)
            TB_fctm.Text = fctm_calc.ToString("N2")

            Dim Ecm_calc As Double
            Ecm_calc = 22000 * ((fcm_load + 8) / 10) ^ 0.3
            ' For fcm 30 this is about 32837; removing "." strips a dot group separator so the box
            ' converts back in TB_fcm_Validated.
            TB_Ecm.Text = Replace(Ecm_calc.ToString("N0"), ".", "")

            Dim fcd_calc As Double
            ' Same pattern as fyd but with 1.5: fcm 30 and NFC_Global 1 give 20.00.
            fcd_calc = fcm_load / (NFC_Global * 1.5)
            TB_fcd.Text = fcd_calc.ToString("N2")

        Catch ex As Exception
        End Try
    End Sub
    Private Sub TB_fcm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_fcm.KeyPress
        Try
            Dim nascii As Short
            nascii = Asc(e.KeyChar)

            ' Backspace (8), code 24, digits and both separators pass; every other key becomes
            ' character 0.
            If nascii < 48 And nascii <> 24 And nascii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                nascii = 0
            ElseIf nascii > 57 Then
                nascii = 0
            End If

            If e.KeyChar = "." Then
                ' A typed dot is turned into a comma, the only decimal separator this field keeps.
                nascii = 44
            End If

            If TB_fcm.TextLength = 0 And nascii = 44 Then
                nascii = 0
            End If

            ' Rejects a comma typed first or a second comma, so at most one separator follows a
            ' digit.
            If nascii = 44 And TB_fcm.Text.IndexOf(",") >= 0 Then nascii = 0

            e.KeyChar = Chr(nascii)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BN_SaveEdit_Click(sender As Object, e As EventArgs) Handles BN_SaveEdit.Click
        Try

            Dim vettnomi As Array
            Dim vuoto As Integer

            vettnomi = New DevComponents.DotNetBar.Controls.TextBoxX() {TB_fcm, TB_fctm, TB_Ecm, TB_fyd, TB_fym, TB_Es, TB_fyd}
            For k As Integer = 0 To UBound(vettnomi)
                ' Moving focus through every box fires the Validated handler of the box just left,
                ' storing its value before the check.
                vettnomi(k).focus()
                If String.IsNullOrEmpty(vettnomi(k).Text) Then
                    vuoto -= 1
                Else
                    vuoto += 1
                End If
            Next k

            ' Filled boxes add 1 and empty ones subtract 1, so the total equals the box count only
            ' when none is empty.
            If vuoto = UBound(vettnomi) + 1 Then
                Me.Hide()

                FRM_NodoInterno.BTN_Materiali.Text = "Modifica"
                FRM_NodoInterno.VerLBL.Visible = False
                FRM_NodoInterno.DetailsVerificheNodiBT.Visible = False
                FRM_NodoInterno.GenRelBT.Enabled = False

                Exit Sub
            Else
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")

                For k As Integer = 0 To UBound(vettnomi)
                    If String.IsNullOrEmpty(vettnomi(k).Text) Then
                        ' Focuses the first empty box in array order and stops.
                        vettnomi(k).Focus()
                        Exit Sub
                    End If
                Next k

            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub TB_fcm_Validated(sender As Object, e As EventArgs) Handles TB_fcm.Validated
        Try
            NI_G_M_fcm = Convert.ToDouble(TB_fcm.Text)
            NI_G_M_fctm = Convert.ToDouble(TB_fctm.Text)
            NI_G_M_Ec = Convert.ToDouble(TB_Ecm.Text)
            NI_G_M_fcd = Convert.ToDouble(TB_fcd.Text)
        Catch ex As Exception
            ' Clearing the text reruns TB_fcm_TextChanged, whose failed conversion leaves the
            ' derived boxes unchanged.
            TB_fcm.Text = ""
        End Try
    End Sub

#End Region

End Class
