Imports System.IO
Imports DevComponents.DotNetBar

Partial Public Class RinforzoTrave
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Clears the inputs, the chosen FRP and the results, as the column's Nuovo does. The globals
    ''' keep their values until the boxes are filled again.
    ''' </summary>
    Private Sub NuovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem.Click
        ' The list also holds boxes that the file never stores, such as ftmTB, EcmTB, fcdTB, fydTB
        ' and the FRP summary boxes, so no figure from the previous beam stays on screen. AutoQSLU
        ' and AutoQTRSLU are not touched and keep their ticks.
        For Each box In {Gk1TB, Gk2TB, QkTB, QSLUTB, AreaInfluenzaTB, QTRSLUTB, LtraveTB, BaseTB, AltezzaTB, CopriferroTB, fcmTB, ftmTB, EcmTB, fcdTB,
                         AreaArmSUPTB, AreaArmInfTB, AStaffeTB, alphaTB, SStaffeTB, fymTB, EsTB, fydTB, bfFTB, tfFTB, nsFTB, LedFTB, bfVTB, tfVTB, nsVTB, LedVTB}
            box.Text = ""
        Next
        ' These labels show the chosen FRP's type, material and product for flexure and shear.
        ' Blanking them matches the FRP boxes cleared above.
        For Each etichetta In {TipologiaFLBL, MaterialeFLBL, ProdFLBL, TipologiaVLBL, MaterialeVLBL, ProdVLBL}
            etichetta.Text = ""
        Next
        ' Unchecking hides the pickers' buttons and disables the checks.
        SelRinfFlessione.Checked = False
        SelRinfTaglio.Checked = False
        NascondiVerifiche()
    End Sub

    ''' <summary>
    ''' Writes one value per line in the layout the loaders read: 0–21 the screen's boxes, 22 and
    ''' 23 the flexure and shear flags ("1"/"0"), then the RinforzoFlessione block (7 lines) and
    ''' the RinforzoTaglio block (12 lines) of each FRP chosen.
    ''' </summary>
    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click
        Try
            ' Saving and opening share this folder under My Documents. It is created first so that
            ' the dialog can start in it; CreateDirectory also makes any missing parent folders.
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            Dim MySaveFileDialog As SaveFileDialog = New SaveFileDialog With {
                .Filter = "File di configurazione|*.velvodor",
                .Title = "Salva configurazione",
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi"
            }
            ' On Cancel nothing is written and any existing file is left as it was.
            If MySaveFileDialog.ShowDialog = DialogResult.OK Then
                If Not MySaveFileDialog.FileName = "" Then
                    ' StreamWriter replaces an existing file of the same name. Using closes it
                    ' even when a write throws, so only the lines written before the error remain.
                    Using s As New StreamWriter(System.IO.Path.GetFullPath(MySaveFileDialog.FileName))
                        s.WriteLine(LvLConCB.SelectedItem)
                        s.WriteLine(VincoliCB.SelectedItem)
                        s.WriteLine(Gk1TB.Text)
                        s.WriteLine(Gk2TB.Text)
                        s.WriteLine(QkTB.Text)
                        s.WriteLine(QSLUTB.Text)
                        ' A CheckState is written as its number, 1 or 0.
                        s.WriteLine(AutoQSLU.CheckState)
                        s.WriteLine(AreaInfluenzaTB.Text)
                        s.WriteLine(QTRSLUTB.Text)
                        s.WriteLine(AutoQTRSLU.CheckState)
                        s.WriteLine(LtraveTB.Text)
                        s.WriteLine(BaseTB.Text)
                        s.WriteLine(AltezzaTB.Text)
                        s.WriteLine(CopriferroTB.Text)
                        s.WriteLine(fcmTB.Text)
                        s.WriteLine(AreaArmSUPTB.Text)
                        s.WriteLine(AreaArmInfTB.Text)
                        s.WriteLine(AStaffeTB.Text)
                        s.WriteLine(alphaTB.Text)
                        s.WriteLine(SStaffeTB.Text)
                        s.WriteLine(fymTB.Text)
                        s.WriteLine(EsTB.Text)
                        s.WriteLine(SelRinfFlessione.CheckState)
                        s.WriteLine(SelRinfTaglio.CheckState)
                        If SelRinfFlessione.Checked = True Then
                            s.WriteLine(RinforzoFlessione.TipRinfCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.MatRinfCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.ProdCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.EsposCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.bfTB.Text)
                            s.WriteLine(RinforzoFlessione.nsTB.Text)
                            s.WriteLine(RinforzoFlessione.lbTB.Text)
                        End If
                        If SelRinfTaglio.Checked = True Then
                            s.WriteLine(RinforzoTaglio.TipRinfCB.SelectedItem)
                            s.WriteLine(RinforzoTaglio.MatRinfCB.SelectedItem)
                            s.WriteLine(RinforzoTaglio.ProdCB.SelectedItem)
                            s.WriteLine(RinforzoTaglio.EsposCB.SelectedItem)
                            s.WriteLine(RinforzoTaglio.DisposCB.SelectedItem)
                            s.WriteLine(RinforzoTaglio.Dispos2CB.SelectedItem)
                            s.WriteLine(RinforzoTaglio.bfTB.Text)
                            s.WriteLine(RinforzoTaglio.nsTB.Text)
                            s.WriteLine(RinforzoTaglio.lbTB.Text)
                            s.WriteLine(RinforzoTaglio.betaTB.Text)
                            s.WriteLine(RinforzoTaglio.hwTBB.Text)
                            s.WriteLine(RinforzoTaglio.PassoTB.Text)
                        End If
                    End Using
                End If
            End If
        Catch ex As Exception
            ' Any failure, such as folder creation, file access or a write, ends in this same
            ' message.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare prima tutti i campi.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a file written by Salva con nome, after Nuovo so that an FRP left out of the file
    ''' keeps nothing of the previous beam; the lines are read by CaricaTrave, as the examples are.
    ''' </summary>
    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Try
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            ' No filter is set, so any file can be picked; a file in the wrong layout fails inside
            ' CaricaTrave and reaches the Catch.
            Dim MyOpenFileDialog As New OpenFileDialog
            MyOpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi"
            If MyOpenFileDialog.ShowDialog = DialogResult.OK Then
                If Not MyOpenFileDialog.FileName = "" Then
                    ' The file is read before Nuovo runs, so a file that cannot be read leaves the
                    ' current beam on screen untouched.
                    Dim righe As String() = File.ReadAllLines(System.IO.Path.GetFullPath(MyOpenFileDialog.FileName))
                    NuovoToolStripMenuItem.PerformClick()
                    ' A file whose flags call for more lines than it holds throws partway through,
                    ' after the screen was cleared. The form is then left partly filled.
                    CaricaTrave(righe)
                End If
            End If
        Catch ex As Exception
            ' Read errors and bad contents both show this message, the same one the example
            ' loaders use.
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
