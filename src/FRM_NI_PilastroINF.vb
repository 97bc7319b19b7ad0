''' <summary>
''' Input window for the lower column at an interior joint. Each box accepts only a number and
''' writes it to its NI_G_PI_ field when validated. The save button checks that all eleven boxes are
''' filled.
''' </summary>
Public Class FRM_NI_PilastroINF

    ''' <summary>
    ''' Screens each character typed into TB_Base so that only digits, a single decimal comma and
    ''' the few control keys let through below reach the box. Every other KeyPress handler in this
    ''' class runs the same steps against its own box.
    ''' </summary>
    Private Sub TB_Base_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Base.KeyPress
        Try
            ' Asc returns the character code as an Integer. A Short is enough to hold it, because
            ' every code above 57 is rejected anyway.
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            ' Below code 48 only backspace (8), code 24, the period and the comma get through.
            ' Every other control key, Ctrl+V included, is dropped.
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                ' Above 57 means anything past the digit 9, letters included. Setting KeyAscii to
                ' 0 marks the key as rejected.
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            ' This runs after the range filter, which let the period through as an allowed symbol.
            ' Here the period's code becomes 44, the comma, so both separator checks below see
            ' periods and commas as one character.
            If e.KeyChar = "." Then KeyAscii = 44
            ' A separator cannot be the first character.
            If TB_Base.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            ' A second comma is refused, wherever the first one sits.
            If KeyAscii = 44 And TB_Base.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            ' Writing the code back replaces the typed character, which is how a period arrives in
            ' the box as a comma.
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' These are the same rules as for TB_Base. The empty-box and single-comma checks read
    ''' TB_Altezza's own text, so each box is judged on its own.
    ''' </summary>
    Private Sub TB_Altezza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Altezza.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_Altezza.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            ' Example: with "12,5" in the box, a typed period becomes 44 and IndexOf(",") returns
            ' 2, so the key is turned into code 0 and the text stays "12,5".
            If KeyAscii = 44 And TB_Altezza.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' TB_Copriferro gets the same filter. A digit such as "7" has code 55, falls inside 48 to 57
    ''' and passes unchanged.
    ''' </summary>
    Private Sub TB_Copriferro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Copriferro.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            ' Example: in an empty box, typing "," gives TextLength 0 and code 44, so the key
            ' becomes 0 and the box stays empty.
            If TB_Copriferro.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_Copriferro.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The same filter is used for TB_rc. A letter such as "a" (code 97) passes the first test but
    ''' is then zeroed by the check for codes above 57.
    ''' </summary>
    Private Sub TB_rc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_rc.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_rc.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_rc.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            ' If anything above throws, the Catch swallows it before this assignment runs, and the
            ' key goes through as typed.
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' These are the same rules for TB_As2. A backspace (code 8) is let through by the first test
    ''' and then kept by every later check.
    ''' </summary>
    Private Sub TB_As2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As2.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_As2.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_As2.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is the TB_As1 copy of the filter. Its comma checks use TB_As1.Text, not the text of the
    ''' box beside it.
    ''' </summary>
    Private Sub TB_As1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As1.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_As1.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_As1.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is the TB_Ast copy of the filter, with the same period-to-comma conversion and
    ''' single-separator rule.
    ''' </summary>
    Private Sub TB_Ast_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Ast.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_Ast.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_Ast.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is the TB_alpha copy of the filter. Only unsigned values can be typed, because the
    ''' minus sign (code 45) is below 48 and is not among the allowed keys.
    ''' </summary>
    Private Sub TB_alpha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_alpha.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_alpha.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_alpha.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is the TB_Sst copy of the filter, the last of the nine grouped together here. TB_Nsd
    ''' and TB_Lunghezza have their own copies further down.
    ''' </summary>
    Private Sub TB_Sst_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Sst.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_Sst.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_Sst.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs when focus leaves TB_Base after validation, copying the box's number into NI_G_PI_B.
    ''' </summary>
    Private Sub TB_Base_Validated(sender As Object, e As EventArgs) Handles TB_Base.Validated
        Try
            NI_G_PI_B = Convert.ToDouble(TB_Base.Text)
        Catch ex As Exception
            ' Empty or unparsable text throws here. The box is then cleared and NI_G_PI_B keeps
            ' whatever value it held before, so the save check later sees this box as empty.
            TB_Base.Text = ""
        End Try
    End Sub

    Private Sub TB_Altezza_Validated(sender As Object, e As EventArgs) Handles TB_Altezza.Validated
        Try
            ' NI_G_PI_H is written only when the parse succeeds. A failed parse leaves its
            ' previous value in place.
            NI_G_PI_H = Convert.ToDouble(TB_Altezza.Text)
        Catch ex As Exception
            ' Clearing the text is the only sign of a failed parse, since no message is shown.
            TB_Altezza.Text = ""
        End Try
    End Sub

    Private Sub TB_Copriferro_Validated(sender As Object, e As EventArgs) Handles TB_Copriferro.Validated
        Try
            ' NI_G_PI_c follows the same rule: it is assigned only on a successful parse.
            NI_G_PI_c = Convert.ToDouble(TB_Copriferro.Text)
        Catch ex As Exception
            TB_Copriferro.Text = ""
        End Try
    End Sub

    Private Sub TB_rc_Validated(sender As Object, e As EventArgs) Handles TB_rc.Validated
        Try
            ' NI_G_PI_rc takes the parsed value. An empty TB_rc throws and lands in the Catch
            ' below.
            NI_G_PI_rc = Convert.ToDouble(TB_rc.Text)
        Catch ex As Exception
            TB_rc.Text = ""
        End Try
    End Sub

    Private Sub TB_As1_Validated(sender As Object, e As EventArgs) Handles TB_As1.Validated
        Try
            ' NI_G_PI_As1 is set from TB_As1. The As1 and As2 handlers are written in the reverse
            ' order of their KeyPress handlers, but each still reads its own box.
            NI_G_PI_As1 = Convert.ToDouble(TB_As1.Text)
        Catch ex As Exception
            TB_As1.Text = ""
        End Try
    End Sub

    Private Sub TB_As2_Validated(sender As Object, e As EventArgs) Handles TB_As2.Validated
        Try
            ' NI_G_PI_As2 is filled from TB_As2 on a successful parse.
            NI_G_PI_As2 = Convert.ToDouble(TB_As2.Text)
        Catch ex As Exception
            TB_As2.Text = ""
        End Try
    End Sub

    Private Sub TB_Ast_Validated(sender As Object, e As EventArgs) Handles TB_Ast.Validated
        Try
            ' NI_G_PI_Ast is filled from TB_Ast. Failure leaves the field unchanged and the box
            ' empty.
            NI_G_PI_Ast = Convert.ToDouble(TB_Ast.Text)
        Catch ex As Exception
            TB_Ast.Text = ""
        End Try
    End Sub

    Private Sub TB_alpha_Validated(sender As Object, e As EventArgs) Handles TB_alpha.Validated
        Try
            ' NI_G_PI_alpha is filled from TB_alpha on a successful parse.
            NI_G_PI_alpha = Convert.ToDouble(TB_alpha.Text)
        Catch ex As Exception
            TB_alpha.Text = ""
        End Try
    End Sub

    Private Sub TB_Sst_Validated(sender As Object, e As EventArgs) Handles TB_Sst.Validated
        Try
            ' NI_G_PI_Sst is filled from TB_Sst. Failure leaves the field unchanged and the box
            ' empty.
            NI_G_PI_Sst = Convert.ToDouble(TB_Sst.Text)
        Catch ex As Exception
            TB_Sst.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Checks the eleven boxes, including TB_Nsd and TB_Lunghezza further down. Only when none is
    ''' empty does it hide the form and update the joint window; otherwise it warns and moves focus
    ''' to the first empty box.
    ''' </summary>
    Private Sub BN_SaveEdit_Click(sender As Object, e As EventArgs) Handles BN_SaveEdit.Click
        ' Any exception raised inside this Try ends the click silently, with no message shown.
        Try
            ' The array order decides which empty box gets focus first when the check fails.
            Dim TextB As Array = {TB_Base, TB_Altezza, TB_Copriferro, TB_rc, TB_As1, TB_As2, TB_Ast, TB_alpha, TB_Sst, TB_Nsd, TB_Lunghezza}
            ' blank starts at 0, because Integer locals default to zero.
            Dim blank As Integer
            Dim i As Integer
            ' UBound returns 10 for the eleven boxes, so i runs from 0 to 10.
            For i = 0 To UBound(TextB)
                ' Moving focus to each box raises Validated on the box that had focus before, so
                ' typed values reach their fields before the check.
                TextB(i).focus
                If String.IsNullOrEmpty(TextB(i).Text) Then
                    ' Empty boxes count -1 and filled ones +1, so the total reaches 11 only when
                    ' all boxes are filled. Ten filled and one empty give 9.
                    blank = blank - 1
                Else
                    ' Example: with all eleven boxes filled, eleven additions give 11, which
                    ' equals UBound + 1 and lets the save go ahead.
                    blank = blank + 1
                End If
            Next
            If blank = UBound(TextB) + 1 Then
                ' Hiding rather than closing keeps this form and its text for when it is shown
                ' again.
                Me.Hide()
                ' The joint window now shows "Modifica" for the lower column. Its verification
                ' label, details button and GenRelBT are also turned off.
                FRM_NodoInterno.BTN_CPilINF.Text = "Modifica"
                FRM_NodoInterno.VerLBL.Visible = False
                FRM_NodoInterno.DetailsVerificheNodiBT.Visible = False
                FRM_NodoInterno.GenRelBT.Enabled = False
            Else
                ' These are shared MessageBoxEx settings and stay in effect for later message
                ' boxes too.
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Only the first empty box in array order receives focus.
                For i = 0 To UBound(TextB)
                    If String.IsNullOrEmpty(TextB(i).Text) Then
                        TextB(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is the TB_Nsd copy of the KeyPress filter, placed after the save handler but applying
    ''' the same rules.
    ''' </summary>
    Private Sub TB_Nsd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Nsd.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            ' TB_Nsd's own length is used, so an empty TB_Nsd refuses a leading comma even while
            ' other boxes hold text.
            If TB_Nsd.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_Nsd.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' NI_G_PI_Nsd is written only when TB_Nsd parses. Otherwise the box is cleared and the field
    ''' keeps its old value.
    ''' </summary>
    Private Sub TB_Nsd_Validated(sender As Object, e As EventArgs) Handles TB_Nsd.Validated
        Try
            NI_G_PI_Nsd = Convert.ToDouble(TB_Nsd.Text)
        Catch ex As Exception
            TB_Nsd.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' NI_G_PI_L takes the number from TB_Lunghezza, the last box in the save check's array.
    ''' </summary>
    Private Sub TB_Lunghezza_Validated(sender As Object, e As EventArgs) Handles TB_Lunghezza.Validated
        Try
            NI_G_PI_L = Convert.ToDouble(TB_Lunghezza.Text)
        Catch ex As Exception
            ' A cleared TB_Lunghezza is the box the save handler focuses last, because it sits at
            ' the end of TextB.
            TB_Lunghezza.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' This is the TB_Lunghezza copy of the KeyPress filter, with the same digit range, comma
    ''' conversion and single-separator rule.
    ''' </summary>
    Private Sub TB_Lunghezza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Lunghezza.KeyPress
        Try
            Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                KeyAscii = 0
            Else
                If KeyAscii > 57 Then
                    KeyAscii = 0
                End If
            End If
            If e.KeyChar = "." Then KeyAscii = 44
            If TB_Lunghezza.TextLength = 0 And KeyAscii = 44 Then KeyAscii = 0
            If KeyAscii = 44 And TB_Lunghezza.Text.IndexOf(",") >= 0 Then KeyAscii = 0
            ' Writing the code back is what makes the filter take effect: a zeroed code replaces
            ' the typed key, and an allowed one goes through unchanged.
            e.KeyChar = Chr(KeyAscii)
        Catch ex As Exception
        End Try
    End Sub

End Class
