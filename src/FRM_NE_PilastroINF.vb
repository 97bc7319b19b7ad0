''' <summary>
''' A form that collects eleven numeric inputs, one per text box, and stores each value in a
''' matching NE_G_PI_* variable. Each box's KeyPress handler limits typing to digits, backspace,
''' code 24 and a single decimal comma. Each Validated handler parses the text once focus leaves the
''' box and writes the number to the variable. The save button moves focus through every box so
''' those writes happen, then counts the filled boxes. When all eleven are filled it hides the form
''' and updates controls on RinforzoNodi; otherwise it warns the user and focuses the first empty
''' box.
''' </summary>
Public Class FRM_NE_PilastroINF

    ''' <summary>
    ''' Each keystroke ends up as one of three things: the key itself, a comma, or Chr(0). The steps
    ''' run in order, and each later step works on the kC left by the one before.
    ''' </summary>
    Private Sub TB_Base_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Base.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            ' Digits (48 to 57), backspace (8), Ctrl+X (24), '.' (46) and ',' (44) get through.
            ' Every other code below 48 becomes zero, including Ctrl+C (3), Ctrl+V (22), Enter
            ' (13), space (32) and minus (45), so negative numbers can't be typed.
            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                ' Letters and every other code above '9' (57) fall into this branch and become
                ' zero.
                kC = 0
            End If
            ' This runs after the range check, which let 46 through. The period then turns into a
            ' comma, so either key gives the same separator.
            If e.KeyChar = "." Then
                kC = 44
            End If
            ' A separator can't be the first character typed into an empty box. Once digits are
            ' present, a comma typed at the caret's start position still passes this check.
            If TB_Base.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            ' A second separator is refused wherever the first comma stands.
            If kC = 44 And TB_Base.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            ' Rejected keys leave the handler as Chr(0), which the box does not insert. If
            ' anything throws, the Catch leaves the original key as typed.
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same filter as the TB_Base box. Typing "3.5" keeps '3', turns '.' into ',' and keeps '5',
    ''' giving "3,5". A later '.' or ',' becomes zero because a comma is already there.
    ''' </summary>
    Private Sub TB_Altezza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Altezza.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_Altezza.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_Altezza.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter again. Pressing 'a' gives 97, which is above 57, so kC becomes zero and nothing
    ''' is inserted.
    ''' </summary>
    Private Sub TB_Copriferro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Copriferro.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_Copriferro.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_Copriferro.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter. Pressing '.' in an empty box turns 46 into 44 and then 44 into 0, so the box
    ''' stays empty.
    ''' </summary>
    Private Sub TB_rc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_rc.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_rc.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_rc.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter. Backspace (8) passes unchanged, so editing still works.
    ''' </summary>
    Private Sub TB_As2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As2.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_As2.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_As2.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter. Pressing '-' gives 45, which is below 48 and not excepted, so it is dropped.
    ''' </summary>
    Private Sub TB_As1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As1.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_As1.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_As1.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter, applied to the TB_Ast box.
    ''' </summary>
    Private Sub TB_Ast_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Ast.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_Ast.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_Ast.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter, applied to the TB_alpha box.
    ''' </summary>
    Private Sub TB_alpha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_alpha.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_alpha.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_alpha.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter, applied to the TB_Sst box.
    ''' </summary>
    Private Sub TB_Sst_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Sst.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_Sst.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_Sst.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This handler runs once focus leaves the box. It is the only place in this form that writes
    ''' NE_G_PI_B.
    ''' </summary>
    Private Sub TB_Base_Validated(sender As Object, e As EventArgs) Handles TB_Base.Validated
        Try
            NE_G_PI_B = Convert.ToDouble(TB_Base.Text)
        Catch ex As Exception
            ' Empty or unparsable text throws, and the variable keeps its previous value. Clearing
            ' the box makes it count as empty on a later save.
            TB_Base.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_H the same way. An empty box throws a FormatException and is left empty.
    ''' </summary>
    Private Sub TB_Altezza_Validated(sender As Object, e As EventArgs) Handles TB_Altezza.Validated
        Try
            NE_G_PI_H = Convert.ToDouble(TB_Altezza.Text)
        Catch ex As Exception
            TB_Altezza.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_c, using the same culture-based parsing and the same clearing on failure.
    ''' </summary>
    Private Sub TB_Copriferro_Validated(sender As Object, e As EventArgs) Handles TB_Copriferro.Validated
        Try
            NE_G_PI_c = Convert.ToDouble(TB_Copriferro.Text)
        Catch ex As Exception
            TB_Copriferro.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_rc. If parsing fails, the earlier value of the variable stays in place.
    ''' </summary>
    Private Sub TB_rc_Validated(sender As Object, e As EventArgs) Handles TB_rc.Validated
        Try
            NE_G_PI_rc = Convert.ToDouble(TB_rc.Text)
        Catch ex As Exception
            TB_rc.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_As1, with the same parsing rules as the other boxes.
    ''' </summary>
    Private Sub TB_As1_Validated(sender As Object, e As EventArgs) Handles TB_As1.Validated

        Try
            NE_G_PI_As1 = Convert.ToDouble(TB_As1.Text)
        Catch ex As Exception
            TB_As1.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_As2, with the same parsing rules.
    ''' </summary>
    Private Sub TB_As2_Validated(sender As Object, e As EventArgs) Handles TB_As2.Validated
        Try
            NE_G_PI_As2 = Convert.ToDouble(TB_As2.Text)
        Catch ex As Exception
            TB_As2.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_Ast, with the same parsing rules.
    ''' </summary>
    Private Sub TB_Ast_Validated(sender As Object, e As EventArgs) Handles TB_Ast.Validated
        Try
            NE_G_PI_Ast = Convert.ToDouble(TB_Ast.Text)
        Catch ex As Exception
            TB_Ast.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_alpha, with the same parsing rules.
    ''' </summary>
    Private Sub TB_alpha_Validated(sender As Object, e As EventArgs) Handles TB_alpha.Validated
        Try
            NE_G_PI_alpha = Convert.ToDouble(TB_alpha.Text)
        Catch ex As Exception
            TB_alpha.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_Sst, with the same parsing rules.
    ''' </summary>
    Private Sub TB_Sst_Validated(sender As Object, e As EventArgs) Handles TB_Sst.Validated
        Try
            NE_G_PI_Sst = Convert.ToDouble(TB_Sst.Text)
        Catch ex As Exception
            TB_Sst.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Stored values come only from the Validated handlers, so this handler has to move focus
    ''' through the boxes before deciding whether the form is complete.
    ''' </summary>
    Private Sub BN_SaveEdit_Click(sender As Object, e As EventArgs) Handles BN_SaveEdit.Click
        Try
            ' The order of the boxes sets both the order in which focus moves and which empty box
            ' gets focus first. Elements are read from a plain Array, so Focus and Text are
            ' late-bound calls.
            Dim list As Array = {TB_Base, TB_Altezza, TB_Copriferro, TB_rc, TB_As1, TB_As2, TB_Ast, TB_alpha, TB_Sst, TB_Nsd, TB_Lunghezza}
            Dim counter As Int32
            For i As Integer = 0 To UBound(list)
                ' Moving focus to each box in turn takes it away from the previous box. That
                ' normally raises the previous box's Validated event, so its value is stored.
                list(i).focus()
                If String.IsNullOrEmpty(list(i).Text) Then
                    ' An empty box counts minus one and a filled one plus one, so only a full list
                    ' reaches eleven; with one empty box the total is 10 - 1 = 9.
                    counter -= 1
                Else
                    counter += 1
                End If
            Next
            ' UBound is 10 for eleven boxes, hence the + 1.
            If counter = UBound(list) + 1 Then
                ' On success the form is only hidden, not closed, so its boxes keep their text for
                ' the next edit.
                Me.Hide()
                ' On RinforzoNodi this sets the caption to "Modifica", hides two controls and
                ' disables GenRelBT.
                RinforzoNodi.BTN_CPilINF.Text = "Modifica"
                RinforzoNodi.VerLBL.Visible = False
                RinforzoNodi.DetailsVerificheNodiBT.Visible = False
                RinforzoNodi.GenRelBT.Enabled = False
            Else
                ' Glass and the button divider are turned off before the DotNetBar message box is
                ' shown.
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Exit For makes sure that only the first empty box in list order gets focus.
                For i As Integer = 0 To UBound(list)
                    If String.IsNullOrEmpty(list(i).Text) Then
                        list(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same keystroke filter as the other boxes, applied to TB_Nsd.
    ''' </summary>
    Private Sub TB_Nsd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Nsd.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_Nsd.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_Nsd.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes NE_G_PI_Nsd. If parsing fails, the box is cleared and the variable keeps its previous
    ''' value.
    ''' </summary>
    Private Sub TB_Nsd_Validated(sender As Object, e As EventArgs) Handles TB_Nsd.Validated
        Try
            NE_G_PI_Nsd = Convert.ToDouble(TB_Nsd.Text)
        Catch ex As Exception
            TB_Nsd.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes NE_G_PI_L. TB_Lunghezza is last in the save list, so it is the last box the save loop
    ''' focuses.
    ''' </summary>
    Private Sub TB_Lunghezza_Validated(sender As Object, e As EventArgs) Handles TB_Lunghezza.Validated
        Try
            NE_G_PI_L = Convert.ToDouble(TB_Lunghezza.Text)
        Catch ex As Exception
            TB_Lunghezza.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Same keystroke filter, applied to TB_Lunghezza. Pressing '.' after "2,0" becomes zero
    ''' because the text already has a comma.
    ''' </summary>
    Private Sub TB_Lunghezza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Lunghezza.KeyPress
        Try
            Dim kC As Short = Asc(e.KeyChar)

            If kC < 48 And kC <> 24 And kC <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                kC = 0
            ElseIf kC > 57 Then
                kC = 0
            End If
            If e.KeyChar = "." Then
                kC = 44
            End If
            If TB_Lunghezza.TextLength = 0 And kC = 44 Then
                kC = 0
            End If
            If kC = 44 And TB_Lunghezza.Text.IndexOf(",") >= 0 Then
                kC = 0
            End If
            e.KeyChar = Chr(kC)
        Catch ex As Exception

        End Try
    End Sub
End Class
