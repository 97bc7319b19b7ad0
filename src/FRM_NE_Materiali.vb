' Collects concrete and steel material properties: typing a concrete or steel strength recomputes
' the derived boxes, and each Validated handler parses its boxes into the shared NE_G_M_ values.
' Unparsable text is swallowed while typing but clears the box on validation. The save button
' hides the form and updates RinforzoNodi only when every checked box holds text.
Imports DevComponents.DotNetBar

Public Class FRM_NE_Materiali

    Private Sub TB_fym_TextChanged(sender As Object, e As EventArgs) Handles TB_fym.TextChanged
        Try
            Dim Valore As Double
            Dim FYK As Double
            FYK = Convert.ToDouble(TB_fym.Text)
            ' Design yield strength, e.g. fym 450 with NFC_Global 1 gives 450 / 1.15 = 391.30.
            Valore = FYK / (NFC_Global * 1.15)
            TB_fyd.Text = Valore.ToString("N2")
            NE_G_M_fyd = Valore
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_fym_Validated(sender As Object, e As EventArgs) Handles TB_fym.Validated
        Try
            NE_G_M_fym = Convert.ToDouble(TB_fym.Text)
            ' Re-reads fyd from the box, so the stored value becomes the two-decimal figure rather
            ' than the unrounded one set while typing.
            NE_G_M_fyd = Convert.ToDouble(TB_fyd.Text)
        Catch ex As Exception
            TB_fym.Text = ""
        End Try
    End Sub

    Private Sub TB_Es_Validated(sender As Object, e As EventArgs) Handles TB_Es.Validated
        Try
            NE_G_M_Es = Convert.ToDouble(TB_Es.Text)
        Catch ex As Exception
            TB_Es.Text = ""
        End Try
    End Sub

    Private Sub TB_fcm_TextChanged(sender As Object, e As EventArgs) Handles TB_fcm.TextChanged
        Try
            Dim fck As Double
            fck = Convert.ToDouble(TB_fcm.Text)

            Dim Valore As Double
            ' Tensile strength, e.g. fck 25 gives 0.3 * 8.55 = 2.56.
            Valore = 0.3 * fck ^ (2 / 3)
            TB_fctm.Text = Valore.ToString("N2")

            Dim Valore2 As Double
            ' Elastic modulus, e.g. fck 25 gives 22000 * 3.3^0.3 ≈ 31476.
            Valore2 = 22000 * ((fck + 8) / 10) ^ 0.3
            TB_Ecm.Text = Replace(Valore2.ToString("N0"), ".", "")
            Dim Valore3 As Double
            Valore3 = fck / (NFC_Global * 1.5)
            TB_fcd.Text = Valore3.ToString("N2")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_fcm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_fcm.KeyPress
        Try
            Dim KC As Int16
            KC = Asc(e.KeyChar)
            ' Digits, backspace, character 24, period and comma pass; any other key becomes
            ' character 0.
            If KC < 48 And KC <> 24 And KC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KC = 0
            ElseIf KC > 57 Then
                KC = 0
            End If

            ' A period is turned into a comma, the decimal separator this box accepts.
            If e.KeyChar = "." Then
                KC = 44
            End If

            ' A comma cannot be the first character or appear twice.
            If TB_fcm.TextLength = 0 And KC = 44 Then
                KC = 0
            End If

            If KC = 44 And TB_fcm.Text.IndexOf(",") >= 0 Then
                KC = 0
            End If
            e.KeyChar = Chr(KC)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BN_SaveEdit_Click(sender As Object, e As EventArgs) Handles BN_SaveEdit.Click
        Try
            Dim T(0 To 6) As DevComponents.DotNetBar.Controls.TextBoxX
            T(0) = TB_fcm
            T(1) = TB_fctm
            T(2) = TB_Ecm
            T(3) = TB_fyd
            T(4) = TB_fym
            T(5) = TB_Es
            T(6) = TB_fyd

            Dim Conta As Integer
            ' Filled boxes add one and empty ones subtract one, so Conta equals the array length
            ' only when none is empty.
            For I As Integer = 0 To UBound(T)
                ' Moving focus through the boxes lets the Validated handlers of boxes being left
                ' run before the check.
                T(I).focus
                If String.IsNullOrEmpty(T(I).Text) = True Then
                    Conta = Conta - 1
                Else
                    Conta = Conta + 1
                End If
            Next

            If Conta = UBound(T) + 1 Then
                Me.Hide()
                RinforzoNodi.BTN_Materiali.Text = "Modifica"
                RinforzoNodi.VerLBL.Visible = False
                RinforzoNodi.DetailsVerificheNodiBT.Visible = False
                RinforzoNodi.GenRelBT.Enabled = False
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Only the first empty box gets focus.
                For i As Integer = 0 To UBound(T)
                    If String.IsNullOrEmpty(T(i).Text) = True Then
                        T(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_fcm_Validated(sender As Object, e As EventArgs) Handles TB_fcm.Validated
        Try
            NE_G_M_fcm = Convert.ToDouble(TB_fcm.Text)
            NE_G_M_fctm = Convert.ToDouble(TB_fctm.Text)
            NE_G_M_Ec = Convert.ToDouble(TB_Ecm.Text)
            NE_G_M_fcd = Convert.ToDouble(TB_fcd.Text)
        Catch ex As Exception
            TB_fcm.Text = ""
        End Try
    End Sub
End Class
