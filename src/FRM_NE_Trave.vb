Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Public Class FRM_NE_Trave
    ''' <summary>
    ''' Saves only when all eight boxes in the array hold text. The text is not reparsed here, so
    ''' the NE_G_T_* values are whatever the Validated handlers last stored.
    ''' </summary>
    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click
        ' Any exception in the save is swallowed, so a failure leaves the form as it is with no
        ' message.
        Try
            ' TB_rc is not in this list, so an empty radius box does not block saving.
            Dim txt As Array = New TextBoxX() {TB_Base, TB_Altezza, TB_Copriferro, TB_As2, TB_As1, TB_Ast, TB_alpha, TB_Sst}
            ' Each filled box adds 1 and each empty one subtracts 1. The total equals the box
            ' count, 8, only when none is empty: with one empty box it is 7 - 1 = 6.
            Dim isEmpty As Integer
            For index As Integer = 0 To UBound(txt)
                ' Focusing each box in turn moves focus off the previous one, which lets that
                ' box's Validated handler run and store its value.
                txt(index).focus()
                If String.IsNullOrEmpty(txt(index).Text) Then
                    isEmpty = isEmpty - 1
                Else
                    isEmpty = isEmpty + 1
                End If
            Next
            If isEmpty = UBound(txt) + 1 Then
                ' The form is only hidden, not closed, so its boxes keep their text while the
                ' instance lives. On RinforzoNodi the button caption becomes Modifica, VerLBL and
                ' the details button are hidden, and GenRelBT is disabled.
                Me.Hide()
                RinforzoNodi.BTN_CTrave.Text = "Modifica"
                RinforzoNodi.VerLBL.Visible = False
                RinforzoNodi.DetailsVerificheNodiBT.Visible = False
                RinforzoNodi.GenRelBT.Enabled = False
            Else
                ' These are shared MessageBoxEx settings set through the class, so they stay in
                ' effect for later message boxes too.
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Focus goes to the first empty box in array order, which may differ from tab
                ' order.
                For index As Integer = 0 To UBound(txt)
                    If String.IsNullOrEmpty(txt(index).Text) Then
                        txt(index).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTravTB_Validated(sender As Object, e As EventArgs) Handles TB_Base.Validated
        Try
            NE_G_T_B = Convert.ToDouble(TB_Base.Text)
        Catch ex As Exception
            TB_Base.Text = ""

        End Try
    End Sub

    Private Sub HTravTB_Validated(sender As Object, e As EventArgs) Handles TB_Altezza.Validated
        Try
            ' Same as TB_Base: a failed parse clears the box.
            NE_G_T_H = Convert.ToDouble(TB_Altezza.Text)
        Catch ex As Exception
            TB_Altezza.Text = ""

        End Try
    End Sub

    Private Sub CopTravTB_Validated(sender As Object, e As EventArgs) Handles TB_Copriferro.Validated
        Try
            ' Same as TB_Base: a failed parse clears the box.
            NE_G_T_c = Convert.ToDouble(TB_Copriferro.Text)
        Catch ex As Exception
            TB_Copriferro.Text = ""

        End Try
    End Sub

    Private Sub As2TB_Validated(sender As Object, e As EventArgs) Handles TB_As2.Validated
        Try
            ' Same as TB_Base: a failed parse clears the box.
            NE_G_T_As2 = Convert.ToDouble(TB_As2.Text)
        Catch ex As Exception
            TB_As2.Text = ""

        End Try
    End Sub

    Private Sub As1TB_Validated(sender As Object, e As EventArgs) Handles TB_As1.Validated
        Try
            ' Same as TB_Base: a failed parse clears the box.
            NE_G_T_As1 = Convert.ToDouble(TB_As1.Text)
        Catch ex As Exception
            TB_As1.Text = ""

        End Try
    End Sub

    Private Sub AstTB_Validated(sender As Object, e As EventArgs) Handles TB_Ast.Validated
        Try
            ' Same as TB_Base: a failed parse clears the box.
            NE_G_T_Ast = Convert.ToDouble(TB_Ast.Text)
        Catch ex As Exception
            TB_Ast.Text = ""

        End Try
    End Sub

    Private Sub alphaTB_Validated(sender As Object, e As EventArgs) Handles TB_alpha.Validated
        Try
            ' Same as TB_Base: a failed parse clears the box.
            NE_G_T_alpha = Convert.ToDouble(TB_alpha.Text)
        Catch ex As Exception
            TB_alpha.Text = ""

        End Try
    End Sub

    Private Sub SstTB_Validated(sender As Object, e As EventArgs) Handles TB_Sst.Validated
        Try
            ' Same as TB_Base: a failed parse clears the box.
            NE_G_T_Sst = Convert.ToDouble(TB_Sst.Text)
        Catch ex As Exception
            TB_Sst.Text = ""

        End Try
    End Sub

    Private Sub rcTB_Validated(sender As Object, e As EventArgs) Handles TB_rc.Validated
        Try
            ' Empty or unparsable text throws here and clears the box, with no warning. A
            ' radius under 2 cm is cleared and focus is sent back to the box.
            If Convert.ToDouble(TB_rc.Text) < 2 Then
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.Show("Il raggio di curvatura non può essere inferiore a 2 cm.", "Attenzione")
                ' A rejected radius leaves NE_G_T_rc at its previous value.
                TB_rc.Text = ""
                TB_rc.Focus()
            Else
                ' The text is parsed a second time; the first parse only served the bound check.
                NE_G_T_rc = Convert.ToDouble(TB_rc.Text)
            End If
        Catch ex As Exception
            TB_rc.Text = ""
        End Try
    End Sub




    ''' <summary>
    ''' Filters each keystroke so the box can only hold digits with at most one decimal comma, never
    ''' leading.
    ''' </summary>
    Private Sub TB_Base_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Base.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            ' Codes under 48 are refused except 8 (backspace), 24, the dot and the comma. Codes
            ' above 57 are refused too, so of the printable keys only digits 0-9 and the two
            ' separators survive.
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            ' A dot is turned into a comma, so both separators end up as ','. For example, typing
            ' 3, '.', 5 gives '3,5'.
            If e.KeyChar = "." Then
                gd = 44
            End If
            ' A separator cannot start the number: '.' or ',' in an empty box becomes 0 and is
            ' refused.
            If TB_Base.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            ' A second separator is refused, wherever the first one is.
            If gd = 44 And TB_Base.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            ' Refused keys are written back as Chr(0). Accepted ones keep their own code, or
            ' become ',' for a dot.
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter as TB_Base, applied to TB_Altezza.
    ''' </summary>
    Private Sub TB_Altezza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Altezza.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_Altezza.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            If gd = 44 And TB_Altezza.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter as TB_Base, applied to TB_Copriferro.
    ''' </summary>
    Private Sub TB_Copriferro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Copriferro.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_Copriferro.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            If gd = 44 And TB_Copriferro.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter as TB_Base. It admits a value like '1,5', which the Validated check then clears
    ''' as under 2.
    ''' </summary>
    Private Sub TB_rc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_rc.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_rc.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            If gd = 44 And TB_rc.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Same filter as TB_Base, applied to TB_As2.
    ''' </summary>
    Private Sub TB_As2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As2.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_As2.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            If gd = 44 And TB_As2.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter as TB_Base, applied to TB_As1.
    ''' </summary>
    Private Sub TB_As1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As1.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_As1.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            If gd = 44 And TB_As1.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter as TB_Base, applied to TB_Ast.
    ''' </summary>
    Private Sub TB_Ast_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Ast.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_Ast.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            If gd = 44 And TB_Ast.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter as TB_Base, applied to TB_alpha. It has no sign key, so negative values cannot
    ''' be typed.
    ''' </summary>
    Private Sub TB_alpha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_alpha.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_alpha.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            If gd = 44 And TB_alpha.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same filter as TB_Base, applied to TB_Sst.
    ''' </summary>
    Private Sub TB_Sst_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Sst.KeyPress
        Try
            Dim gd As Int16
            gd = Asc(e.KeyChar)
            If gd < 48 And gd <> 24 And gd <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                gd = 0
            ElseIf gd > 57 Then
                gd = 0
            End If
            If e.KeyChar = "." Then
                gd = 44
            End If
            If TB_Sst.TextLength = 0 And gd = 44 Then
                gd = 0
            End If
            ' The existing-comma check looks at the whole text, so a second separator is refused
            ' even when the first one is selected and about to be replaced.
            If gd = 44 And TB_Sst.Text.IndexOf(",") >= 0 Then
                gd = 0
            End If
            e.KeyChar = Chr(gd)
        Catch ex As Exception

        End Try
    End Sub

    
End Class
