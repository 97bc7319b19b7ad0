Imports DevComponents.DotNetBar

''' <summary>
''' Data-entry window for the upper column. Each text box has a KeyPress filter that lets only
''' digits and one comma through, and a Validated handler that copies its value into an NE_G_PS_
''' field. The save button checks that no box is empty.
''' </summary>
Public Class FRM_NE_PilastroSUP

    'TESTBOX data 

    'Lunghezza
    Private Sub TB_Lunghezza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Lunghezza.KeyPress
        'Allow only numbers and decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            Dim iAsc As Short
            ' If anything here throws, the empty Catch leaves KeyChar as typed, so that key goes
            ' through unfiltered.
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                ' Everything below '0' (48) is rejected except Backspace (8), Ctrl+X (24), '.' and
                ' ','. So '-' (45) is rejected and negative values cannot be typed. Ctrl+C (3) and
                ' Ctrl+V (22) are rejected too.
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                ' Anything above '9' (57) is rejected, letters included. '.' (46) and ',' (44)
                ' never reach this branch because the first test already let them through.
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                ' A point is turned into a comma (44), so the box only ever gets a comma as
                ' decimal separator.
                iAsc = 44
            End If
            ' A comma is refused when the box is empty. Only emptiness is checked, not where the
            ' caret is.
            If TB_Lunghezza.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            ' A comma already anywhere in the text, index 0 included, blocks a second one.
            If iAsc = 44 And TB_Lunghezza.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            ' A rejected key becomes Chr(0) here, so no character is typed.
            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try

    End Sub

    'Base
    Private Sub TB_Base_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Base.KeyPress
        'Allow only numbers And decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_Base.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_Base.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_Base.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Altezza
    Private Sub TB_Altezza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Altezza.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_Altezza.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_Altezza.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_Altezza.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Copriferro
    Private Sub TB_Copriferro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Copriferro.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_Copriferro.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_Copriferro.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_Copriferro.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Raggio di curvatura
    Private Sub TB_rc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_rc.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_rc.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_rc.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_rc.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Area armatura 2
    Private Sub TB_As2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As2.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_As2.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_As2.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_As2.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Area armatura 1
    Private Sub TB_As1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_As1.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_As1.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_As1.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_As1.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Area armatura trasversale
    Private Sub TB_Ast_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Ast.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_Ast.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_Ast.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_Ast.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Inclinazione armatura trasversale
    Private Sub TB_alpha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_alpha.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_alpha.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_alpha.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_alpha.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Passo armatura trasversale
    Private Sub TB_Sst_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Sst.KeyPress
        'Allow only numbers as decimal separator To be entered in a textBOX

        ' Storing the ASCII code of the inserted key in iAsc variable .
        Try
            ' Same filter as TB_Lunghezza_KeyPress, for TB_Sst.
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_Sst.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_Sst.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Sforzo normale di base
    Private Sub TB_Nsd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Nsd.KeyPress
        ' Same filter as TB_Lunghezza_KeyPress. Because '-' is blocked, the axial load can only be
        ' entered as zero or positive.
        Try
            Dim iAsc As Short
            iAsc = Asc(e.KeyChar)
            'Check if value is letter or other key other than these which I allowed. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.

            If (iAsc < 48 And iAsc <> 24 And iAsc <> 8) And e.KeyChar <> "." And e.KeyChar <> "," Then
                iAsc = 0
                'Check if value is 'Delete' Key. If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e to delete the textOBJECT.TEXT.
            ElseIf iAsc > 57 Then
                iAsc = 0
                'Allow point "." and transform in ",". If yes then assigning nothing to the KeyChar property of KeyPressEventArgs e.
            End If
            If e.KeyChar = "." Then
                iAsc = 44
            End If
            If TB_Nsd.TextLength = 0 And iAsc = 44 Then
                iAsc = 0
            End If
            If iAsc = 44 And TB_Nsd.Text.IndexOf(",") >= 0 Then
                iAsc = 0
            End If

            e.KeyChar = Chr(iAsc)
        Catch ex As Exception

        End Try
    End Sub

    'Lunghezza
    Private Sub TB_Lunghezza_Validated(sender As Object, e As EventArgs) Handles TB_Lunghezza.Validated
        Try
            NE_G_PS_L = Convert.ToDouble(TB_Lunghezza.Text)
        Catch ex As Exception
            TB_Lunghezza.Text = ""
        End Try
    End Sub
    'Base
    Private Sub TB_Base_Validated(sender As Object, e As EventArgs) Handles TB_Base.Validated
        Try
            ' Parsed as in TB_Lunghezza_Validated. Empty text leaves NE_G_PS_B unchanged and
            ' unparsable text is cleared.
            NE_G_PS_B = Convert.ToDouble(TB_Base.Text)
        Catch ex As Exception
            TB_Base.Text = ""
        End Try
    End Sub
    'Altezza
    Private Sub TB_Altezza_Validated(sender As Object, e As EventArgs) Handles TB_Altezza.Validated
        Try
            ' Parsed as in TB_Lunghezza_Validated. Empty text leaves NE_G_PS_H unchanged and
            ' unparsable text is cleared.
            NE_G_PS_H = Convert.ToDouble(TB_Altezza.Text)
        Catch ex As Exception
            TB_Altezza.Text = ""
        End Try
    End Sub
    'Copriferro
    Private Sub TB_Copriferro_Validated(sender As Object, e As EventArgs) Handles TB_Copriferro.Validated
        Try
            ' Parsed as in TB_Lunghezza_Validated. Empty text leaves NE_G_PS_c unchanged and
            ' unparsable text is cleared.
            NE_G_PS_c = Convert.ToDouble(TB_Copriferro.Text)
        Catch ex As Exception
            TB_Copriferro.Text = ""
        End Try
    End Sub
    'Raggio di curvatura
    Private Sub TB_rc_Validated(sender As Object, e As EventArgs) Handles TB_rc.Validated
        Try
            NE_G_PS_rc = Convert.ToDouble(TB_rc.Text)
        Catch ex As Exception
            TB_rc.Text = ""
        End Try
    End Sub
    'Area armatura 1
    Private Sub TB_As1_Validated(sender As Object, e As EventArgs) Handles TB_As1.Validated
        Try
            NE_G_PS_As1 = Convert.ToDouble(TB_As1.Text)
        Catch ex As Exception
            TB_As1.Text = ""
        End Try
    End Sub
    'Area armatura 2
    Private Sub TB_As2_Validated(sender As Object, e As EventArgs) Handles TB_As2.Validated
        Try
            NE_G_PS_As2 = Convert.ToDouble(TB_As2.Text)
        Catch ex As Exception
            TB_As2.Text = ""
        End Try
    End Sub
    'Area armatura trasversale
    Private Sub TB_Ast_Validated(sender As Object, e As EventArgs) Handles TB_Ast.Validated
        Try
            NE_G_PS_Ast = Convert.ToDouble(TB_Ast.Text)
        Catch ex As Exception
            TB_Ast.Text = ""
        End Try
    End Sub
    'Inclinazione armatura trasversale
    Private Sub TB_alpha_Validated(sender As Object, e As EventArgs) Handles TB_alpha.Validated
        Try
            NE_G_PS_alpha = Convert.ToDouble(TB_alpha.Text)
        Catch ex As Exception
            TB_alpha.Text = ""
        End Try
    End Sub
    'Passo armatura trasversale
    Private Sub TB_Sst_Validated(sender As Object, e As EventArgs) Handles TB_Sst.Validated
        Try
            NE_G_PS_Sst = Convert.ToDouble(TB_Sst.Text)
        Catch ex As Exception
            TB_Sst.Text = ""
        End Try
    End Sub
    'Sforzo normale di base
    Private Sub TB_Nsd_Validated(sender As Object, e As EventArgs) Handles TB_Nsd.Validated
        Try
            ' Parsed as in TB_Lunghezza_Validated. Empty text leaves NE_G_PS_NSd unchanged and
            ' unparsable text is cleared.
            NE_G_PS_NSd = Convert.ToDouble(TB_Nsd.Text)
        Catch ex As Exception
            TB_Nsd.Text = ""
        End Try
    End Sub

    'Button save changes
    Private Sub BN_SaveEdit_Click(sender As Object, e As EventArgs) Handles BN_SaveEdit.Click
        ' Declared as Array, so ArrayController(j).focus() is resolved late. This compiles only
        ' with Option Strict Off.
        Dim ArrayController As Array
        Dim NumberofIncorrectValues As Integer
        Try
            ' The order of this list sets which empty box gets focus first when the check fails.
            ArrayController = New DevComponents.DotNetBar.Controls.TextBoxX() {TB_Lunghezza, TB_Base, TB_Altezza, TB_Copriferro, TB_rc, TB_As1, TB_As2, TB_Ast, TB_alpha, TB_Sst, TB_Nsd}

            For j = 0 To UBound(ArrayController)
                ' Each Focus call takes focus off the box focused before it, and that box then
                ' raises Validated. This writes its value into its field before the check.
                ArrayController(j).focus()
                If String.IsNullOrEmpty(ArrayController(j).Text) Then
                    ' An empty box subtracts 1 and a filled one adds 1. The total reaches the box
                    ' count only when none is empty.
                    NumberofIncorrectValues -= 1
                Else
                    NumberofIncorrectValues += 1
                End If
            Next

            ' UBound is 10, so all 11 boxes must be filled. Example: 10 filled and 1 empty gives
            ' 10 - 1 = 9, which is not 11, so the save is refused.
            If NumberofIncorrectValues = UBound(ArrayController) + 1 Then
                ' Hide does not dispose the form, so the text boxes keep their contents.
                Me.Hide()
                ' On the main joint window, the button for this column changes to "Modifica". Any
                ' earlier verification output is hidden and report generation is turned off after
                ' the data changes.
                RinforzoNodi.BTN_CPilSUP.Text = "Modifica"
                RinforzoNodi.VerLBL.Visible = False
                RinforzoNodi.DetailsVerificheNodiBT.Visible = False
                RinforzoNodi.GenRelBT.Enabled = False
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                For j = 0 To UBound(ArrayController)
                    If String.IsNullOrEmpty(ArrayController(j).Text) Then
                        ' Focus stops on the first empty box in list order.
                        ArrayController(j).Focus()
                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
