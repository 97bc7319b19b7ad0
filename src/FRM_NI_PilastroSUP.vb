Imports DevComponents.DotNetBar

''' <summary>
''' Input dialog for the upper column. Each box's value is copied into its matching NI_G_PS_
''' variable when the box is validated. Saving only checks that no box is empty.
''' </summary>
Public Class FRM_NI_PilastroSUP

    ''' <summary>
    ''' Keeps digits, backspace (8), code 24, comma and period. Every other key becomes Chr(0),
    ''' which is passed on in place of the key and inserts nothing.
    ''' </summary>
    Private Sub TB_Lunghezza_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Lunghezza.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            ' Codes below 48 pass only for the listed exceptions. The ElseIf drops everything
            ' above 57, letters included, so 0-9 are the only printable characters that survive.
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            ' Typing "12.5" leaves "12,5" in the box.
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            ' This runs after the period mapping, so a period typed into an empty box is dropped
            ' too.
            If Me.TB_Lunghezza.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            ' This also runs after the mapping, so a period cannot add a second separator past
            ' this check.
            If key = 44 And Me.TB_Lunghezza.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            ' An exception earlier in the body is swallowed and leaves e.KeyChar as typed.
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_Base_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Base.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_Base.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_Base.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_Altezza_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Altezza.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_Altezza.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_Altezza.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_Copriferro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Copriferro.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_Copriferro.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_Copriferro.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_rc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_rc.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_rc.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_rc.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_As2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_As2.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_As2.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_As2.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_As1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_As1.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_As1.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_As1.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_Ast_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Ast.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_Ast.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_Ast.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_alpha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_alpha.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_alpha.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_alpha.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_Sst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Sst.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_Sst.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_Sst.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same filter as TB_Lunghezza_KeyPress.
    ''' </summary>
    Private Sub TB_Nsd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Nsd.KeyPress
        Try
            Dim key As Short = Asc(e.KeyChar)
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then         'seleziona i tasti ammessi
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
            If e.KeyChar = "." Then               'da il . come valido e lo converte in ,
                key = 44
            End If
            If Me.TB_Nsd.TextLength = 0 And key = 44 Then       'non parte con la virgola
                key = 0
            End If
            If key = 44 And Me.TB_Nsd.Text.IndexOf(",") >= 0 Then    'non consente di inserire piu di una virgola
                key = 0
            End If
            e.KeyChar = Chr(key)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TB_Lunghezza_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Lunghezza.Validated
        Try
            NI_G_PS_L = Convert.ToDouble(TB_Lunghezza.Text)
        Catch ex As Exception
            TB_Lunghezza.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_Base_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Base.Validated
        Try
            NI_G_PS_B = Convert.ToDouble(TB_Base.Text)
        Catch ex As Exception
            TB_Base.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_Altezza_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Altezza.Validated
        Try
            NI_G_PS_H = Convert.ToDouble(TB_Altezza.Text)
        Catch ex As Exception
            TB_Altezza.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_Copriferro_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Copriferro.Validated
        Try
            NI_G_PS_c = Convert.ToDouble(TB_Copriferro.Text)
        Catch ex As Exception
            TB_Copriferro.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_rc_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_rc.Validated
        Try
            NI_G_PS_rc = Convert.ToDouble(TB_rc.Text)
        Catch ex As Exception
            TB_rc.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_As1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_As1.Validated
        Try
            NI_G_PS_As1 = Convert.ToDouble(TB_As1.Text)
        Catch ex As Exception
            TB_As1.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_As2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_As2.Validated
        Try
            NI_G_PS_As2 = Convert.ToDouble(TB_As2.Text)
        Catch ex As Exception
            TB_As2.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_Ast_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Ast.Validated
        Try
            NI_G_PS_Ast = Convert.ToDouble(TB_Ast.Text)
        Catch ex As Exception
            TB_Ast.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_alpha_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_alpha.Validated
        Try
            NI_G_PS_alpha = Convert.ToDouble(TB_alpha.Text)
        Catch ex As Exception
            TB_alpha.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_Sst_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Sst.Validated
        Try
            NI_G_PS_Sst = Convert.ToDouble(TB_Sst.Text)
        Catch ex As Exception
            TB_Sst.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same rules as TB_Lunghezza_Validated.
    ''' </summary>
    Private Sub TB_Nsd_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Nsd.Validated
        Try
            NI_G_PS_NSd = Convert.ToDouble(TB_Nsd.Text)
        Catch ex As Exception
            TB_Nsd.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Saves only when all eleven boxes hold text. Contents are not range-checked here, so "0"
    ''' passes.
    ''' </summary>
    Private Sub BN_SaveEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_SaveEdit.Click
        ' Elements of an Array are reached late bound, so TBS(i).Text and .focus() rely on Option
        ' Strict Off.
        Dim TBS As Array
        Dim i, Val As Integer
        Try
            ' This order decides which empty box gets focus after the warning.
            TBS = {TB_Lunghezza, TB_Base, TB_Altezza, TB_Copriferro, TB_rc, TB_As1, TB_As2, TB_Ast, TB_alpha, TB_Sst, TB_Nsd}
            For i = 0 To UBound(TBS)
                ' Moving focus box by box makes the box being left raise Validated, which copies
                ' its text into its NI_G_PS_ variable.
                TBS(i).focus()
                ' Whitespace-only text counts as filled.
                If String.IsNullOrEmpty(TBS(i).Text) Then
                    ' Val starts at 0. With 10 boxes filled and 1 empty it ends at 10 - 1 = 9, not
                    ' 11, so a single empty box blocks the save.
                    Val = Val - 1
                Else
                    Val = Val + 1
                End If
            Next
            If Val = UBound(TBS) + 1 Then
                ' Hide keeps the form instance and its texts for the next opening; nothing is
                ' closed or disposed.
                Me.Hide()
                ' Every successful save hides the joint window's verification label and details
                ' button and disables GenRelBT, whether or not any value changed.
                My.Forms.FRM_NodoInterno.BTN_CPilSUP.Text = "Modifica"
                My.Forms.FRM_NodoInterno.VerLBL.Visible = False
                My.Forms.FRM_NodoInterno.DetailsVerificheNodiBT.Visible = False
                My.Forms.FRM_NodoInterno.GenRelBT.Enabled = False
            Else
                ' These are shared MessageBoxEx settings and stay in effect for later message
                ' boxes.
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Focuses the first empty box in TBS order; the loop stops there.
                For i = 0 To UBound(TBS)
                    If String.IsNullOrEmpty(TBS(i).Text) Then
                        TBS(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
