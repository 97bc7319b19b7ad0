' Collects six numeric values in text boxes and hands them to the rest of the program through
' NE_G_PA_ variables. KeyPress lets only digits, backspace, code 24 and one decimal comma into
' each box. Validated then parses the box to a Double when it loses focus, and clears the box if
' parsing fails. The first two boxes also drive an angle readout in IncPannTB. Saving depends on
' that order: a box emptied by a failed parse counts as unfilled, and only when all six hold text
' does the form hide and update controls on RinforzoNodi.
Imports DevComponents.DotNetBar

Public Class FRM_NE_Tamponatura

    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click

        ' The order of this array sets both the focus sweep below and which empty box gets focus
        ' when the check fails.
        Dim DatiTB() As DevComponents.DotNetBar.Controls.TextBoxX = {LPannTB, HPannTB, SPannTB, tauTB, fcMurTB, EMurTB}
        Dim CountBoxLength As Integer
        ' Moving focus to each box in turn makes the box that just lost focus run its Validated
        ' handler, so earlier entries are parsed, or cleared if invalid, during the sweep.
        For i As Integer = 0 To UBound(DatiTB)
            DatiTB(i).Focus()
            ' Each empty box subtracts one and each filled box adds one, so the total reaches 6
            ' only when none is empty: one empty box gives 4 and all empty gives -6.
            If String.IsNullOrEmpty(DatiTB(i).Text) Then
                CountBoxLength = CountBoxLength - 1
            Else
                CountBoxLength = CountBoxLength + 1
            End If
        Next
        If CountBoxLength = UBound(DatiTB) + 1 Then
            ' Hiding rather than closing leaves the form and its entered values in place.
            Me.Hide()
            RinforzoNodi.BTN_CTamp.Text = "Modifica"
            RinforzoNodi.VerLBL.Visible = False
            RinforzoNodi.DetailsVerificheNodiBT.Visible = False
            RinforzoNodi.GenRelBT.Enabled = False
        Else
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
            ' Exit For stops at the first empty box in array order, so focus lands there and later
            ' empty boxes wait for the next attempt.
            For i As Integer = 0 To UBound(DatiTB)
                If String.IsNullOrEmpty(DatiTB(i).Text) Then
                    DatiTB(i).Focus()
                    Exit For
                End If
            Next
        End If
    End Sub
    Private Sub LPannTB_Validated(sender As Object, e As EventArgs) Handles LPannTB.Validated
        Try
            LPannTB.Text = Replace(LPannTB.Text, ".", ",")
            NE_G_PA_B = Convert.ToDouble(LPannTB.Text)
        Catch ex As Exception
            LPannTB.Text = ""

        End Try
    End Sub
    Private Sub HPannTB_Validated(sender As Object, e As EventArgs) Handles HPannTB.Validated
        Try
            HPannTB.Text = Replace(HPannTB.Text, ".", ",")
            NE_G_PA_H = Convert.ToDouble(HPannTB.Text)
        Catch ex As Exception
            HPannTB.Text = ""
        End Try
    End Sub
    Private Sub SPannTB_Validated(sender As Object, e As EventArgs) Handles SPannTB.Validated
        Try
            SPannTB.Text = Replace(SPannTB.Text, ".", ",")
            NE_G_PA_S = Convert.ToDouble(SPannTB.Text)
        Catch ex As Exception
            SPannTB.Text = ""
        End Try
    End Sub
    Private Sub tauTB_Validated(sender As Object, e As EventArgs) Handles tauTB.Validated
        Try
            tauTB.Text = Replace(tauTB.Text, ".", ",")
            NE_G_PA_tau = Convert.ToDouble(tauTB.Text)
        Catch ex As Exception
            tauTB.Text = ""
        End Try
    End Sub
    Private Sub fcMurTB_Validated(sender As Object, e As EventArgs) Handles fcMurTB.Validated
        Try
            fcMurTB.Text = Replace(fcMurTB.Text, ".", ",")
            NE_G_PA_fc = Convert.ToDouble(fcMurTB.Text)
        Catch ex As Exception
            fcMurTB.Text = ""
        End Try
    End Sub
    Private Sub EMurTB_Validated(sender As Object, e As EventArgs) Handles EMurTB.Validated
        Try
            EMurTB.Text = Replace(EMurTB.Text, ".", ",")
            NE_G_PA_EMur = Convert.ToDouble(EMurTB.Text)
        Catch ex As Exception
            EMurTB.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Shows the angle atan(H/L) in degrees with one decimal. For example, H=3 and L=4 give
    ''' atan(0.75) ≈ 0.6435 rad ≈ 36.87°, shown as 36,9 under a comma-decimal culture. The height
    ''' string is converted to Double by the division itself. An empty or unparsable box throws, the
    ''' exception is swallowed, and IncPannTB keeps its last text. L=0 yields an infinite ratio and
    ''' so 90.0.
    ''' </summary>
    Private Sub LPannTB_TextChanged(sender As Object, e As EventArgs) Handles LPannTB.TextChanged
        Try
            Dim Inc As Double
            Dim IncGradi As Double
            Inc = Math.Atan(Convert.ToDouble(Replace(HPannTB.Text, ".", ",") / Convert.ToDouble(Replace(LPannTB.Text, ".", ","))))
            IncGradi = (Inc * 180) / Math.PI
            IncPannTB.Text = IncGradi.ToString("N1")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same calculation as LPannTB_TextChanged, so the angle refreshes whichever of the two boxes
    ''' is edited.
    ''' </summary>
    Private Sub HPannTB_TextChanged(sender As Object, e As EventArgs) Handles HPannTB.TextChanged
        Try
            Dim Inc As Double
            Dim IncGradi As Double
            Inc = Math.Atan(Convert.ToDouble(Replace(HPannTB.Text, ".", ",") / Convert.ToDouble(Replace(LPannTB.Text, ".", ","))))
            IncGradi = (Inc * 180) / Math.PI
            IncPannTB.Text = IncGradi.ToString("N1")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' All three info icons open the same InfoPannello form.
    ''' </summary>
    Private Sub LPannInfo_Click(sender As Object, e As EventArgs) Handles LPannInfo.Click
        InfoPannello.Show()
    End Sub
    Private Sub HPannInfo_Click(sender As Object, e As EventArgs) Handles HPannInfo.Click
        InfoPannello.Show()
    End Sub
    Private Sub SPannInfo_Click(sender As Object, e As EventArgs) Handles SPannInfo.Click
        InfoPannello.Show()
    End Sub

    ''' <summary>
    ''' BalloonTip1 gives the three panel info icons a click hint, while BalloonTip2 attaches source
    ''' hints to the tau0 and fm icons.
    ''' </summary>
    Private Sub FRM_NE_Tamponatura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        BalloonTip1.ShowAlways = True
        BalloonTip1.ShowCloseButton = False
        BalloonTip1.SetBalloonText(LPannInfo, "Clicca per maggiori dettagli.")
        BalloonTip1.SetBalloonText(HPannInfo, "Clicca per maggiori dettagli.")
        BalloonTip1.SetBalloonText(SPannInfo, "Clicca per maggiori dettagli.")

        BalloonTip2.ShowAlways = True
        BalloonTip2.ShowCloseButton = False
        BalloonTip2.SetBalloonText(tau0Info, "Ricavabile da prove in situ o dalla circolare esplicativa delle NTC.")
        BalloonTip2.SetBalloonText(fmInfo, "Ricavabile da prove in situ o dalla circolare esplicativa delle NTC.")

    End Sub

    ''' <summary>
    ''' Filters each keystroke by rewriting e.KeyChar instead of cancelling it. Digits (48 to 57,
    ''' Keys.D0 to Keys.D9), backspace (8), code 24, dot and comma survive. Anything below 48 that
    ''' isn't one of those, and anything above 57, becomes 0.
    ''' </summary>
    Private Sub LPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles LPannTB.KeyPress
        Try

            Dim newKey As Short = Asc(e.KeyChar)
            If newKey < Keys.D0 And
               newKey <> 24 And
               newKey <> Keys.Back And
               e.KeyChar <> "." And
               e.KeyChar <> "," Then
                newKey = 0
            ElseIf newKey > Keys.D9 Then 'INTERDICE ALTRE CRATTERI NON NUMERICI
                newKey = 0
            End If

            ' The dot is turned into a comma (44) before the comma checks, so a typed dot obeys
            ' the same rules as a typed comma.
            If e.KeyChar = "." Then  'CONVERSIONE
                newKey = 44  'CONVERSIONE
            End If 'CONVERSIONE

            ' Together with the next check, "12" then "." gives "12,", while a second "." or a
            ' leading "." is turned into 0.
            If LPannTB.TextLength = 0 And newKey = 44 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 

            ' Only one comma is allowed, wherever the existing comma is.
            If newKey = 44 And LPannTB.Text.IndexOf(",") >= 0 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 


            ' Rejected keys become Chr(0) and accepted dots become commas here. Any exception is
            ' swallowed, leaving the original key unchanged.
            e.KeyChar = Chr(newKey)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same filter as LPannTB_KeyPress; the empty-text and single-comma checks use HPannTB's own
    ''' text.
    ''' </summary>
    Private Sub HPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles HPannTB.KeyPress

        Try

            Dim newKey As Short = Asc(e.KeyChar)
            If newKey < Keys.D0 And
               newKey <> 24 And
               newKey <> Keys.Back And
               e.KeyChar <> "." And
               e.KeyChar <> "," Then
                newKey = 0
            ElseIf newKey > Keys.D9 Then 'INTERDICE ALTRE CRATTERI NON NUMERICI
                newKey = 0
            End If

            If e.KeyChar = "." Then  'CONVERSIONE
                newKey = 44  'CONVERSIONE
            End If 'CONVERSIONE

            If HPannTB.TextLength = 0 And newKey = 44 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 

            If newKey = 44 And HPannTB.Text.IndexOf(",") >= 0 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 


            e.KeyChar = Chr(newKey)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same filter as LPannTB_KeyPress, checked against SPannTB's text.
    ''' </summary>
    Private Sub SPannTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SPannTB.KeyPress

        Try

            Dim newKey As Short = Asc(e.KeyChar)
            If newKey < Keys.D0 And
               newKey <> 24 And
               newKey <> Keys.Back And
               e.KeyChar <> "." And
               e.KeyChar <> "," Then
                newKey = 0
            ElseIf newKey > Keys.D9 Then 'INTERDICE ALTRE CRATTERI NON NUMERICI
                newKey = 0
            End If

            If e.KeyChar = "." Then  'CONVERSIONE
                newKey = 44  'CONVERSIONE
            End If 'CONVERSIONE

            If SPannTB.TextLength = 0 And newKey = 44 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 

            If newKey = 44 And SPannTB.Text.IndexOf(",") >= 0 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 


            e.KeyChar = Chr(newKey)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same filter as LPannTB_KeyPress, checked against tauTB's text.
    ''' </summary>
    Private Sub tauTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tauTB.KeyPress

        Try

            Dim newKey As Short = Asc(e.KeyChar)
            If newKey < Keys.D0 And
               newKey <> 24 And
               newKey <> Keys.Back And
               e.KeyChar <> "." And
               e.KeyChar <> "," Then
                newKey = 0
            ElseIf newKey > Keys.D9 Then 'INTERDICE ALTRE CRATTERI NON NUMERICI
                newKey = 0
            End If

            If e.KeyChar = "." Then  'CONVERSIONE
                newKey = 44  'CONVERSIONE
            End If 'CONVERSIONE

            If tauTB.TextLength = 0 And newKey = 44 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 

            If newKey = 44 And tauTB.Text.IndexOf(",") >= 0 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 


            e.KeyChar = Chr(newKey)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same filter as LPannTB_KeyPress, checked against fcMurTB's text.
    ''' </summary>
    Private Sub fcMurTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles fcMurTB.KeyPress

        Try

            Dim newKey As Short = Asc(e.KeyChar)
            If newKey < Keys.D0 And
               newKey <> 24 And
               newKey <> Keys.Back And
               e.KeyChar <> "." And
               e.KeyChar <> "," Then
                newKey = 0
            ElseIf newKey > Keys.D9 Then 'INTERDICE ALTRE CRATTERI NON NUMERICI
                newKey = 0
            End If

            If e.KeyChar = "." Then  'CONVERSIONE
                newKey = 44  'CONVERSIONE
            End If 'CONVERSIONE

            If fcMurTB.TextLength = 0 And newKey = 44 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 

            If newKey = 44 And fcMurTB.Text.IndexOf(",") >= 0 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 


            e.KeyChar = Chr(newKey)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same filter as LPannTB_KeyPress, checked against EMurTB's text.
    ''' </summary>
    Private Sub EMurTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EMurTB.KeyPress

        Try

            Dim newKey As Short = Asc(e.KeyChar)
            If newKey < Keys.D0 And
               newKey <> 24 And
               newKey <> Keys.Back And
               e.KeyChar <> "." And
               e.KeyChar <> "," Then
                newKey = 0
            ElseIf newKey > Keys.D9 Then 'INTERDICE ALTRE CRATTERI NON NUMERICI
                newKey = 0
            End If

            If e.KeyChar = "." Then  'CONVERSIONE
                newKey = 44  'CONVERSIONE
            End If 'CONVERSIONE

            If EMurTB.TextLength = 0 And newKey = 44 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 

            If newKey = 44 And EMurTB.Text.IndexOf(",") >= 0 Then newKey = 0 'INPUT VIRGOLA NON CONSENTITO 


            e.KeyChar = Chr(newKey)

        Catch ex As Exception

        End Try
    End Sub
End Class
