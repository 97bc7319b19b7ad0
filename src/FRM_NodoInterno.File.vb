Imports DevComponents.DotNetBar
Imports System.IO

Partial Public Class FRM_NodoInterno
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' One value a line: 0–3 the screen (LvLConCB first), 4–6 materials, 7–25 the left beam, the
    ''' copy box and the right beam, 26–36 lower and 37–47 upper column, 48–53 infill, then the 6
    ''' lines of each ticked picker (RinforzoNodo before RinforzoNodo2).
    ''' </summary>
    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click
        ' Any exception raised while the dialog is open or the lines are being written ends in the
        ' message below, and the Using block still closes the file.
        Try
            Dim dlg As New SaveFileDialog With {
                .Filter = "File di configurazione|*.velvodor",
                .Title = "Salva configurazione",
                .InitialDirectory = CartellaSalvataggi()
            }
            If dlg.ShowDialog = DialogResult.OK AndAlso dlg.FileName <> "" Then
                Using s As New StreamWriter(Path.GetFullPath(dlg.FileName))
                    ' CaricaNodo reads the file back by position, so the order and count of
                    ' controls here fix its layout. A control added or moved must change in the
                    ' same place in both methods.
                    ScriviCaselle(s, LvLConCB, CB_Piano, AzTampCB, TagPannNodoCB)
                    With FRM_NI_Materiali
                        ScriviCaselle(s, .TB_fcm, .TB_fym, .TB_Es)
                    End With
                    With FRM_NI_Trave
                        ScriviCaselle(s, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As2, .TB_As1, .TB_Ast, .TB_alpha, .TB_Sst, .CB_CopiaDX,
                                      .TB_Base2, .TB_Altezza2, .TB_Copriferro2, .TB_rc2, .TB_As22, .TB_As12, .TB_ASt2, .TB_alpha2, .TB_Sst2)
                    End With
                    With FRM_NI_PilastroINF
                        ScriviCaselle(s, .TB_Lunghezza, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Nsd)
                    End With
                    With FRM_NI_PilastroSUP
                        ScriviCaselle(s, .TB_Lunghezza, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Nsd)
                    End With
                    With FRM_NI_Tamponatura
                        ScriviCaselle(s, .LPannTB, .HPannTB, .SPannTB, .tauTB, .fcMurTB, .EMurTB)
                    End With
                    If AzTampCB.Checked Then
                        ScriviCaselle(s, RinforzoNodo.TipRinfCB, RinforzoNodo.MatRinfCB, RinforzoNodo.ProdCB, RinforzoNodo.EsposCB, RinforzoNodo.bfTB, RinforzoNodo.nsTB)
                    End If
                    If TagPannNodoCB.Checked Then
                        ScriviCaselle(s, RinforzoNodo2.TipRinfCB, RinforzoNodo2.MatRinfCB, RinforzoNodo2.ProdCB, RinforzoNodo2.EsposCB, RinforzoNodo2.bfTB, RinforzoNodo2.nsTB)
                    End If
                End Using
            End If
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare prima tutti i campi.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Try
            Dim dlg As New OpenFileDialog With {.InitialDirectory = CartellaSalvataggi()}
            If dlg.ShowDialog = DialogResult.OK AndAlso dlg.FileName <> "" Then
                ' A file that is too short, or holds a tick that CBool cannot read, raises inside
                ' CaricaNodo and ends in the message below.
                CaricaNodo(Path.GetFullPath(dlg.FileName))
            End If
        Catch ex As Exception
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NodoN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NodoN1ToolStripMenuItem.Click
        Try
            ' The bundled example is read with the same positional layout as a saved file.
            CaricaNodo(My.Application.Info.DirectoryPath & "\bin\examples\NodoInterno_1.velvodor")
        Catch ex As Exception
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Restores a file written by SalvaConNome through the sub-forms' and pickers' own save
    ''' buttons, so that their globals are written as when the user saves them. The upper column
    ''' and the infill are restored when the file holds them.
    ''' </summary>
    Private Sub CaricaNodo(percorso As String)
        ' Starts from a cleared screen: the reset closes every sub-form and picker and unticks
        ' both options, so nothing from the previous joint remains.
        NuovoToolStripMenuItem.PerformClick()
        Dim r() As String = File.ReadAllLines(percorso)
        ' The level comes first: changing it closes the materials.
        LvLConCB.SelectedItem = r(0)
        CB_Piano.SelectedItem = r(1)
        FRM_NI_Materiali.Show()
        Dim i As Integer
        With FRM_NI_Materiali
            i = LeggiCaselle(r, 4, .TB_fcm, .TB_fym, .TB_Es)
            .BN_SaveEdit.PerformClick()
        End With
        FRM_NI_Trave.Show()
        With FRM_NI_Trave
            i = LeggiCaselle(r, i, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As2, .TB_As1, .TB_Ast, .TB_alpha, .TB_Sst, .CB_CopiaDX,
                             .TB_Base2, .TB_Altezza2, .TB_Copriferro2, .TB_rc2, .TB_As22, .TB_As12, .TB_ASt2, .TB_alpha2, .TB_Sst2)
            .BT_Save.PerformClick()
        End With
        FRM_NI_PilastroINF.Show()
        With FRM_NI_PilastroINF
            i = LeggiCaselle(r, i, .TB_Lunghezza, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Nsd)
            .BN_SaveEdit.PerformClick()
        End With
        ' An empty first line, the length, marks an upper column that was left out, as on a top
        ' floor.
        If r(i) <> "" Then
            FRM_NI_PilastroSUP.Show()
            With FRM_NI_PilastroSUP
                LeggiCaselle(r, i, .TB_Lunghezza, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Nsd)
                .BN_SaveEdit.PerformClick()
            End With
        End If
        ' i is advanced by hand because the block's 11 lines are in the file whether or not they
        ' were read. The same holds for the infill's 6 lines below, which leaves i at 54.
        i += 11
        If r(i) <> "" Then
            FRM_NI_Tamponatura.Show()
            With FRM_NI_Tamponatura
                LeggiCaselle(r, i, .LPannTB, .HPannTB, .SPannTB, .tauTB, .fcMurTB, .EMurTB)
                .BT_Save.PerformClick()
            End With
        End If
        i += 6
        ' Ticking an option shows its picker with its flag set.
        AzTampCB.Checked = CBool(r(2))
        If AzTampCB.Checked Then
            With RinforzoNodo
                ' i moves past these six lines only here, so RinforzoNodo2 reads at 54 when this
                ' option is unticked and at 60 otherwise, matching what SalvaConNome wrote.
                i = LeggiCaselle(r, i, .TipRinfCB, .MatRinfCB, .ProdCB, .EsposCB, .bfTB, .nsTB)
                .SaveRinfBT.PerformClick()
            End With
        End If
        TagPannNodoCB.Checked = CBool(r(3))
        If TagPannNodoCB.Checked Then
            With RinforzoNodo2
                LeggiCaselle(r, i, .TipRinfCB, .MatRinfCB, .ProdCB, .EsposCB, .bfTB, .nsTB)
                .SaveRinfBT.PerformClick()
            End With
        End If
    End Sub

End Class
