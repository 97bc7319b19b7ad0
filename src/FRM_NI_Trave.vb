Imports System.Data.OleDb
Imports DevComponents.DotNetBar

''' <summary>
''' The class holds no fields of its own; all state lives in the text boxes and the NI_G_T_
''' variables. A left box TB_X feeds NI_G_T_X and a right box TB_X2 feeds NI_G_T_X2. A new input
''' therefore needs a box, a KeyPress filter and a Validated handler. If it must be filled before
''' saving, it also needs an entry in the lists built in BT_Save_Click.
''' </summary>
Public Class FRM_NI_Trave

    'Revision history
    '06/02/2017: corretto errore in visualizzazione caratteristiche sezione trave (mancava interruzione in visualizzazione quando incontrava la prima variabile vuota)

    '///////////////////////////////////////////////////////////////////////////////////////////////
    'MODULO PER L'INSERIMENTO DELLE CARATTERISTICHE DELLE TRAVI ALLE ESTREMITA' DEI NODI INTERNI
    '///////////////////////////////////////////////////////////////////////////////////////////////

    '*************************************************************************************************************
    '*************************************************************************************************************
    '---------------------------------- INIZIO SEZIONE DI SCRITTURA CODICE ---------------------------------------
    '*************************************************************************************************************
    '*************************************************************************************************************

    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click
        ' tb_vect lists the boxes that must be non-empty before saving: the 8 left boxes when
        ' copying, all 16 otherwise. TB_rc and TB_rc2 are in neither list, so an empty radius box
        ' never blocks a save.
        Dim tb_vect() As DevComponents.DotNetBar.Controls.TextBoxX, tb_Cont As Integer
        Try

            ' When copying, the right boxes are not checked, so whether they are filled or empty
            ' has no effect on saving.
            If CB_CopiaDX.Checked = True Then
                ReDim tb_vect(7)
                tb_vect(0) = Me.TB_Base
                tb_vect(1) = Me.TB_Altezza
                tb_vect(2) = Me.TB_Copriferro
                tb_vect(3) = Me.TB_As2
                tb_vect(4) = Me.TB_As1
                tb_vect(5) = Me.TB_Ast
                tb_vect(6) = Me.TB_alpha
                tb_vect(7) = Me.TB_Sst
            Else
                ' The right-hand order puts TB_As12 before TB_As22, the reverse of the left pair
                ' TB_As2, TB_As1. The order only matters for which empty box receives focus when
                ' saving is refused.
                ReDim tb_vect(15)
                tb_vect(0) = Me.TB_Base
                tb_vect(1) = Me.TB_Altezza
                tb_vect(2) = Me.TB_Copriferro
                tb_vect(3) = Me.TB_As2
                tb_vect(4) = Me.TB_As1
                tb_vect(5) = Me.TB_Ast
                tb_vect(6) = Me.TB_alpha
                tb_vect(7) = Me.TB_Sst
                tb_vect(8) = Me.TB_Base2
                tb_vect(9) = Me.TB_Altezza2
                tb_vect(10) = Me.TB_Copriferro2
                tb_vect(11) = Me.TB_As12
                tb_vect(12) = Me.TB_As22
                tb_vect(13) = Me.TB_ASt2
                tb_vect(14) = Me.TB_alpha2
                tb_vect(15) = Me.TB_Sst2
            End If

            'Controllo dei dati di input
            tb_Cont = 0
            For I = 0 To UBound(tb_vect)
                ' Focusing each listed box in turn makes the box that loses focus raise its
                ' Validated event, which parses its text into its NI_G_T_ variable or clears it.
                tb_vect(I).focus()
                ' Each empty box subtracts 1 and each filled box adds 1, so the total reaches the
                ' box count only when none is empty. For 8 boxes with one empty: 7 - 1 = 6, not 8.
                If String.IsNullOrEmpty(tb_vect(I).Text) Then
                    tb_Cont = tb_Cont - 1
                Else
                    tb_Cont = tb_Cont + 1
                End If
            Next I
            ' UBound gives the last index, so UBound + 1 is the number of boxes: 8 when copying,
            ' 16 otherwise.
            If tb_Cont = UBound(tb_vect) + 1 Then
                ' With the copy option on, the right-beam globals are filled from the left-beam
                ' boxes, including the corner radius last stored from TB_rc. The right-beam boxes
                ' are not read.
                If CB_CopiaDX.Checked = True Then

                    'Salvataggio delle variabili in caso di copia per la trave a destra
                    NI_G_T_B2 = Convert.ToDouble(TB_Base.Text)
                    NI_G_T_H2 = Convert.ToDouble(TB_Altezza.Text)
                    NI_G_T_c2 = Convert.ToDouble(TB_Copriferro.Text)
                    ' Positions are kept: TB_As2 goes to NI_G_T_As22 and TB_As1 to NI_G_T_As12.
                    ' These are the same variables that the right boxes TB_As22 and TB_As12 write
                    ' in their own Validated handlers.
                    NI_G_T_As22 = Convert.ToDouble(TB_As2.Text)
                    NI_G_T_As12 = Convert.ToDouble(TB_As1.Text)
                    NI_G_T_alpha2 = Convert.ToDouble(TB_alpha.Text)
                    NI_G_T_Ast2 = Convert.ToDouble(TB_Ast.Text)
                    NI_G_T_Sst2 = Convert.ToDouble(TB_Sst.Text)
                    NI_G_T_rc2 = NI_G_T_rc
                End If

                ' The form is hidden rather than closed, so this instance and its boxes keep the
                ' text entered.
                Me.hide()



                'Cambiamento delle label per indicare il salvataggio avvenuto
                FRM_NodoInterno.BTN_CTrave.Text = "Modifica"
                ' Along with BTN_CTrave's new text, this hides VerLBL and DetailsVerificheNodiBT
                ' and disables GenRelBT on FRM_NodoInterno after every accepted save, whether or
                ' not any value changed.
                FRM_NodoInterno.VerLBL.Visible = False
                FRM_NodoInterno.DetailsVerificheNodiBT.Visible = False
                FRM_NodoInterno.GenRelBT.Enabled = False
            Else
                ' Refused save: the MessageBoxEx options are set before each Show, the message
                ' asks the user to fill in the empty fields, and focus moves to the first empty
                ' box.
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Scans in tb_vect order and stops at the first empty box. With TB_Base and TB_Sst
                ' both empty, TB_Base gets focus.
                For I = 0 To UBound(tb_vect)
                    If String.IsNullOrEmpty(tb_vect(I).Text) Then
                        tb_vect(I).Focus()
                        Exit For
                    End If
                Next I
            End If
        Catch tberr As Exception

        End Try
    End Sub
    
    Private Sub TB_Base_Validated(sender As Object, e As EventArgs) Handles TB_Base.Validated
        Try
            NI_G_T_B = Convert.ToDouble(TB_Base.Text)

        Catch tberr As Exception
            TB_Base.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Serves TB_Altezza through its Handles clause and writes NI_G_T_H, with the same
    ''' parse-or-clear rule as TB_Base_Validated.
    ''' </summary>
    Private Sub HTravTB_Validated(sender As Object, e As EventArgs) Handles TB_Altezza.Validated
        Try
            NI_G_T_H = Convert.ToDouble(TB_Altezza.Text)

        Catch tberr As Exception
            TB_Altezza.Text = ""
        End Try
    End Sub

    Private Sub CopTravTB_Validated(sender As Object, e As EventArgs) Handles TB_Copriferro.Validated
        Try
            NI_G_T_c = Convert.ToDouble(TB_Copriferro.Text)

        Catch tberr As Exception
            TB_Copriferro.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' TB_As2 writes NI_G_T_As2 and TB_As1 writes NI_G_T_As1. The copy branch of BT_Save_Click maps
    ''' these boxes to NI_G_T_As22 and NI_G_T_As12.
    ''' </summary>
    Private Sub As2TB_Validated(sender As Object, e As EventArgs) Handles TB_As2.Validated
        Try
            NI_G_T_As2 = Convert.ToDouble(TB_As2.Text)

        Catch tberr As Exception
            TB_As2.Text = ""
        End Try
    End Sub

    Private Sub As1TB_Validated(sender As Object, e As EventArgs) Handles TB_As1.Validated
        Try
            NI_G_T_As1 = Convert.ToDouble(TB_As1.Text)

        Catch tberr As Exception
            TB_As1.Text = ""
        End Try
    End Sub

    Private Sub AstTB_Validated(sender As Object, e As EventArgs) Handles TB_Ast.Validated
        Try
            NI_G_T_Ast = Convert.ToDouble(TB_Ast.Text)

        Catch tberr As Exception
            TB_Ast.Text = ""
        End Try
    End Sub

    Private Sub alphaTB_Validated(sender As Object, e As EventArgs) Handles TB_alpha.Validated
        Try
            NI_G_T_alpha = Convert.ToDouble(TB_alpha.Text)

        Catch tberr As Exception
            TB_alpha.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' As in the other left-box handlers, clearing the box leaves its variable unchanged. After a
    ''' failed edit the variable still holds the last good value while the box is empty, and
    ''' BT_Save_Click refuses to save until the box is filled again.
    ''' </summary>
    Private Sub SstTB_Validated(sender As Object, e As EventArgs) Handles TB_Sst.Validated
        Try
            NI_G_T_Sst = Convert.ToDouble(TB_Sst.Text)
        Catch tberr As Exception
            TB_Sst.Text = ""
        End Try
    End Sub

    Private Sub rcTB_Validated(sender As Object, e As EventArgs) Handles TB_rc.Validated
        Try
            ' Radii under 2 cm are refused: the box is cleared and takes focus back, and NI_G_T_rc
            ' keeps the value it held before. Empty or unparsable text ends in the Catch, which
            ' clears the box with no message.
            If Convert.ToDouble(TB_rc.Text) < 2 Then
                ' EnableGlass and ButtonsDividerVisible are set on the MessageBoxEx class itself,
                ' so they are reapplied before each Show.
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.Show("Il raggio di curvatura non può essere inferiore a 2 cm.", "Attenzione")
                TB_rc.Text = ""
                TB_rc.Focus()
            Else
                ' The text is converted a second time; it already parsed in the test above, so the
                ' stored value matches the one tested.
                NI_G_T_rc = Convert.ToDouble(TB_rc.Text)
            End If

        Catch tberr As Exception
            TB_rc.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites each typed key so the box takes only digits, backspace (8), code 24 and a single
    ''' comma as decimal separator. Any other key is set to Chr(0), which the text box discards.
    ''' </summary>
    Private Sub TB_Base_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Base.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            ' Keys below 48 other than 8, 24, period and comma are zeroed, and keys above 57 are
            ' zeroed by the ElseIf. Period (46) and comma (44) are below 48, so the ElseIf never
            ' reaches them.
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            ' A period is turned into a comma, so typing 3.5 puts 3,5 in the box.
            If e.KeyChar = "." Then
                Key = 44
            End If
            ' A comma is dropped when the box is empty, so the text cannot begin with a separator.
            If Me.TB_Base.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            ' A further comma is dropped wherever the first one sits. For example, "12,5" gives
            ' IndexOf 2, so the key is discarded.
            If Key = 44 And Me.TB_Base.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            ' Writing the rewritten key back is what applies the filter; without it the original
            ' character would be inserted.
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves both TB_Altezza and TB_Altezza2, so it reads the raising box through sender.
    ''' TB_Altezza2 is also wired to TB_Altezza2_KeyPress. Running the filter twice gives the same
    ''' result, since a kept digit or comma passes again unchanged and a zeroed key stays 0.
    ''' </summary>
    Private Sub TB_Altezza_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Altezza.KeyPress, TB_Altezza2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves TB_Copriferro and TB_Copriferro2 through sender; TB_Copriferro2 is also filtered by
    ''' TB_Copriferro2_KeyPress.
    ''' </summary>
    Private Sub TB_Copriferro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Copriferro.KeyPress, TB_Copriferro2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Filters TB_rc and TB_rc2. Text that gets through must still meet the 2 cm minimum in their
    ''' Validated handlers.
    ''' </summary>
    Private Sub TB_rc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_rc.KeyPress, TB_rc2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only TB_As2 is wired here, so naming it directly is enough. Its right counterpart TB_As22
    ''' uses TB_As22_KeyPress and TB_As12_KeyPress.
    ''' </summary>
    Private Sub TB_As2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_As2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_As2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_As2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves TB_As1 and TB_As12 through sender; TB_As12 is also listed in TB_As12_KeyPress.
    ''' </summary>
    Private Sub TB_As1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_As1.KeyPress, TB_As12.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves TB_Ast and TB_ASt2 through sender; TB_ASt2 also runs TB_Ast2_KeyPress.
    ''' </summary>
    Private Sub TB_Ast_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Ast.KeyPress, TB_ASt2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves TB_alpha and TB_alpha2 through sender; TB_alpha2 also runs TB_alpha2_KeyPress.
    ''' </summary>
    Private Sub TB_alpha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_alpha.KeyPress, TB_alpha2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves TB_Sst and TB_Sst2 through sender; TB_Sst2 also runs TB_Sst2_KeyPress.
    ''' </summary>
    Private Sub TB_Sst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Sst.KeyPress, TB_Sst2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the nine right boxes, including TB_rc2, and toggles the layout. Checked narrows the
    ''' form to 504 by 361 and BT_Save to 463 wide. Unchecked widens them to 986 and 946. The sizes
    ''' are written as Point values and converted to Size.
    ''' </summary>
    Private Sub CB_CopiaDX_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CopiaDX.CheckedChanged
        Dim tb_vect() As DevComponents.DotNetBar.Controls.TextBoxX
        ReDim tb_vect(8)
        tb_vect(0) = Me.TB_Base2
        tb_vect(1) = Me.TB_Altezza2
        tb_vect(2) = Me.TB_Copriferro2
        tb_vect(3) = Me.TB_As12
        tb_vect(4) = Me.TB_As22
        tb_vect(5) = Me.TB_ASt2
        tb_vect(6) = Me.TB_alpha2
        tb_vect(7) = Me.TB_Sst2
        tb_vect(8) = Me.TB_rc2
        If CB_CopiaDX.Checked = True Then
            Me.Size = New Point(504, 361)
            Me.BT_Save.Size = New Point(463, 23)
            For I = 0 To UBound(tb_vect)
                ' With TabStop off, Tab skips the right boxes while copying. Their text is left as
                ' it is, and BT_Save_Click neither checks nor reads it in that mode.
                tb_vect(I).TabStop = False
            Next I
        Else
            Me.Size = New Point(986, 361)
            Me.BT_Save.Size = New Point(946, 23)
            For I = 0 To UBound(tb_vect)
                ' Turning copy off puts the nine boxes back in the tab order, and the next save
                ' checks the eight right boxes other than TB_rc2.
                tb_vect(I).TabStop = True
            Next I
        End If
    End Sub

    '*************************************************************************************************************
    '*************************************************************************************************************
    '---------------------------------- INIZIO SEZIONE TRAVE A DESTRA DEL NODO -----------------------------------
    '*************************************************************************************************************
    '*************************************************************************************************************

    Private Sub TB_Base2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Base2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_Base2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_Base2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Second handler on TB_Altezza2, alongside TB_Altezza_KeyPress. Me.TB_Altezza2 is the sender
    ''' here, so both handlers test the same text.
    ''' </summary>
    Private Sub TB_Altezza2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Altezza2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_Altezza2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_Altezza2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    Private Sub TB_Copriferro2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Copriferro2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_Copriferro2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_Copriferro2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    ''' <summary>
    ''' TB_rc2 is also filtered by TB_rc_KeyPress, which reaches it through sender.
    ''' </summary>
    Private Sub TB_rc2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_rc2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_rc2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_rc2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    ''' <summary>
    ''' TB_As22 is filtered here and again by TB_As12_KeyPress, whose Handles list includes it.
    ''' </summary>
    Private Sub TB_As22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_As22.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_As22.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_As22.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Serves TB_As12 and TB_As22 through sender, so the empty-box and single-comma tests apply to
    ''' whichever box raised the key.
    ''' </summary>
    Private Sub TB_As12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_As12.KeyPress, TB_As22.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Second filter on TB_ASt2, alongside TB_Ast_KeyPress.
    ''' </summary>
    Private Sub TB_Ast2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_ASt2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_ASt2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_ASt2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    Private Sub TB_alpha2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_alpha2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_alpha2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_alpha2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Second filter on TB_Sst2, alongside TB_Sst_KeyPress. The last filter in the form follows the
    ''' same rules as all the others.
    ''' </summary>
    Private Sub TB_Sst2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Sst2.KeyPress
        Try
            Dim Key As Int16 = Asc(e.KeyChar)
            If Key <> 24 And Key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," And Key < 48 Then
                Key = 0
            ElseIf Key > 57 Then
                Key = 0
            End If
            If e.KeyChar = "." Then
                Key = 44
            End If
            If Me.TB_Sst2.TextLength = 0 And Key = 44 Then
                Key = 0
            End If
            If Key = 44 And Me.TB_Sst2.Text.IndexOf(",") >= 0 Then
                Key = 0
            End If
            e.KeyChar = Chr(Key)
        Catch tberr As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The right-box Validated handlers mirror the left ones and write the NI_G_T_ variables ending
    ''' in 2. With copy on, BT_Save_Click overwrites them from the left boxes.
    ''' </summary>
    Private Sub TB_Base2_Validated(sender As Object, e As EventArgs) Handles TB_Base2.Validated
        Try
            NI_G_T_B2 = Convert.ToDouble(TB_Base2.Text)

        Catch tberr As Exception
            TB_Base2.Text = ""
        End Try
    End Sub
    Private Sub TB_Altezza2_Validated(sender As Object, e As EventArgs) Handles TB_Altezza2.Validated
        Try
            NI_G_T_H2 = Convert.ToDouble(TB_Altezza2.Text)

        Catch tberr As Exception
            TB_Altezza2.Text = ""
        End Try
    End Sub
    Private Sub TB_Copriferro2_Validated(sender As Object, e As EventArgs) Handles TB_Copriferro2.Validated
        Try
            NI_G_T_c2 = Convert.ToDouble(TB_Copriferro2.Text)

        Catch tberr As Exception
            TB_Copriferro2.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' TB_As22 feeds NI_G_T_As22, the variable the copy branch fills from TB_As2.
    ''' </summary>
    Private Sub TB_As22_Validated(sender As Object, e As EventArgs) Handles TB_As22.Validated
        Try
            NI_G_T_As22 = Convert.ToDouble(TB_As22.Text)

        Catch tberr As Exception
            TB_As22.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' TB_As12 feeds NI_G_T_As12, the variable the copy branch fills from TB_As1.
    ''' </summary>
    Private Sub TB_As12_Validated(sender As Object, e As EventArgs) Handles TB_As12.Validated
        Try
            NI_G_T_As12 = Convert.ToDouble(TB_As12.Text)

        Catch tberr As Exception
            TB_As12.Text = ""
        End Try
    End Sub
    Private Sub TB_Ast2_Validated(sender As Object, e As EventArgs) Handles TB_ASt2.Validated
        Try
            NI_G_T_Ast2 = Convert.ToDouble(TB_ASt2.Text)

        Catch tberr As Exception
            TB_ASt2.Text = ""
        End Try
    End Sub
    Private Sub TB_alpha2_Validated(sender As Object, e As EventArgs) Handles TB_alpha2.Validated
        Try
            NI_G_T_alpha2 = Convert.ToDouble(TB_alpha2.Text)

        Catch tberr As Exception
            TB_alpha2.Text = ""
        End Try
    End Sub
    Private Sub TB_Sst2_Validated(sender As Object, e As EventArgs) Handles TB_Sst2.Validated
        Try
            NI_G_T_Sst2 = Convert.ToDouble(TB_Sst2.Text)
        Catch tberr As Exception
            TB_Sst2.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same 2 cm minimum as rcTB_Validated, applied to TB_rc2 and NI_G_T_rc2. With copy on,
    ''' BT_Save_Click sets NI_G_T_rc2 from NI_G_T_rc, so a value stored here is replaced on save.
    ''' </summary>
    Private Sub TB_rc2_Validated(sender As Object, e As EventArgs) Handles TB_rc2.Validated
        Try
            ' Under a culture with a comma decimal, 1,5 parses to 1.5, falls below 2 and is
            ' refused; exactly 2 is accepted.
            If Convert.ToDouble(TB_rc2.Text) < 2 Then
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.Show("Il raggio di curvatura non può essere inferiore a 2 cm.", "Attenzione")
                TB_rc2.Text = ""
                TB_rc2.Focus()
            Else
                NI_G_T_rc2 = Convert.ToDouble(TB_rc2.Text)
            End If

        Catch tberr As Exception
            ' Empty or unparsable text clears the box without a message, and NI_G_T_rc2 keeps its
            ' previous value.
            TB_rc2.Text = ""
        End Try
    End Sub

End Class
