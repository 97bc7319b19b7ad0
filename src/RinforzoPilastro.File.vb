' Saves and restores the form's input as a plain text file with one value per line, in a fixed
' order shared by both menu handlers. Saving writes the 21 base values, then the block of each
' selected reinforcement sub-form, then AslTB last. Loading reads every line into an array and
' assigns values by position. The start index of each optional block depends on which earlier
' blocks were written. Any change to the write order must be mirrored in the read indexes, and the
' other way round.
Imports DevComponents.DotNetBar
Imports System.IO

Partial Public Class RinforzoPilastro
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Writes the file in the layout the open handler expects: indexes 0-17 are text and combo
    ''' values, 18-20 are the three check states, then the optional blocks, then AslTB on the last
    ''' line.
    ''' </summary>
    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click
        Try
            ' Makes sure the default save folder under My Documents exists, so the dialog can open
            ' there on first use.
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            ' The filter only proposes the .velvodor extension; the open dialog sets no filter, so
            ' loading accepts any file the user picks.
            Dim MySaveFileDialog As SaveFileDialog = New SaveFileDialog With {
                .Filter = "File di configurazione|*.velvodor",
                .Title = "Salva configurazione",
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi"
            }
            If MySaveFileDialog.ShowDialog = DialogResult.OK Then
                ' Guard against an empty file name; Cancel is already excluded by the DialogResult
                ' check above.
                If Not MySaveFileDialog.FileName = "" Then
                    Dim percorsoFile As String = System.IO.Path.GetFullPath(MySaveFileDialog.FileName)
                    Console.WriteLine(percorsoFile)
                    Dim s As StreamWriter
                    ' This StreamWriter constructor creates the file or overwrites an existing
                    ' one. The Finally below closes it even when a write throws.
                    s = New StreamWriter(percorsoFile)
                    Try

                        ' SelectedItem is written as an object, so the line holds that item's text
                        ' form, which the loader assigns back to SelectedItem as a string.
                        s.WriteLine(LvLConCB.SelectedItem)
                        s.WriteLine(GeomSezCB.SelectedItem)
                        s.WriteLine(NsdTB.Text)
                        s.WriteLine(MsdTB.Text)
                        s.WriteLine(VsdTB.Text)
                        s.WriteLine(BaseConfTB.Text)
                        s.WriteLine(HConfTB.Text)
                        s.WriteLine(RCurvConfinTB.Text)
                        s.WriteLine(CopTB.Text)
                        s.WriteLine(DiamTB.Text)
                        s.WriteLine(fcmTB.Text)
                        s.WriteLine(AreaArmSupTB.Text)
                        s.WriteLine(AreaArmInfTB.Text)
                        s.WriteLine(AStaffeTB.Text)
                        s.WriteLine(alphaTB.Text)
                        s.WriteLine(sTB.Text)
                        s.WriteLine(fymTB.Text)
                        s.WriteLine(EsTB.Text)
                        s.WriteLine(SelRinfFlessione.CheckState)
                        s.WriteLine(SelRinfTaglio.CheckState)
                        s.WriteLine(SelRinfConfin.CheckState)

                        ' Flexure block: 7 lines. When present it always starts at index 21.
                        If SelRinfFlessione.Checked = True Then

                            s.WriteLine(RinforzoFlessione.TipRinfCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.MatRinfCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.ProdCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.EsposCB.SelectedItem)
                            s.WriteLine(RinforzoFlessione.bfTB.Text)
                            s.WriteLine(RinforzoFlessione.nsTB.Text)
                            s.WriteLine(RinforzoFlessione.lbTB.Text)

                        End If


                        ' Shear block: 12 lines. It starts at 21, or at 28 when the flexure block
                        ' came first.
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

                        ' Confinement block: 9 lines. It starts after whichever earlier blocks
                        ' exist: 21 (none), 28 (flexure only), 33 (shear only) or 40 (both).
                        If SelRinfConfin.Checked = True Then

                            s.WriteLine(RinforzoConfinamento.TipRinfCB.SelectedItem)
                            s.WriteLine(RinforzoConfinamento.MatRinfCB.SelectedItem)
                            s.WriteLine(RinforzoConfinamento.ProdCB.SelectedItem)
                            s.WriteLine(RinforzoConfinamento.EsposCB.SelectedItem)
                            s.WriteLine(RinforzoConfinamento.DisposCB.SelectedItem)
                            s.WriteLine(RinforzoConfinamento.bfTB.Text)
                            s.WriteLine(RinforzoConfinamento.nsTB.Text)
                            s.WriteLine(RinforzoConfinamento.PassoTB.Text)
                            s.WriteLine(RinforzoConfinamento.IncTB.Text)

                        End If


                        ' AslTB always comes last, so the loader finds it by the upper bound
                        ' rather than a fixed index. With all three blocks it lands at index 49;
                        ' with none, at 21.
                        s.WriteLine(AslTB.Text)

                    Finally
                        ' Closing flushes buffered lines to disk; without it the file could be
                        ' left incomplete.
                        s.Close()
                    End Try

                End If
            End If

        Catch ex As Exception


            ' Any exception in the save path shows the same message, including I/O errors
            ' unrelated to empty fields. The two static MessageBoxEx settings are applied before
            ' the box is shown.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare prima tutti i campi.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the form from a file written by the save handler. It reads all lines first, then
    ''' assigns values by index, choosing block offsets from the three restored check states.
    ''' </summary>
    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Try

            ' Ensures the default folder exists so the dialog can start there.
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            Dim i As Integer
            ' The array starts as Nothing and grows one slot per line read. If the file is empty
            ' it stays Nothing, and the UBound call below throws, which ends in the invalid-file
            ' message.
            Dim matAppoggio() As String = Nothing
            Dim stringaAppoggio As String = ""
            Dim MyOpenFileDialog As OpenFileDialog = New OpenFileDialog
            MyOpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi"
            If MyOpenFileDialog.ShowDialog = DialogResult.OK Then
                If Not MyOpenFileDialog.FileName = "" Then ' se il file non è "" allora...

                    ' Runs the New menu handler before any value is assigned, so loading starts
                    ' from whatever state that handler leaves.
                    NuovoToolStripMenuItem.PerformClick()

                    Dim percorsoFile As String = System.IO.Path.GetFullPath(MyOpenFileDialog.FileName)
                    Dim f As StreamReader ' file di testo aperto in lettura
                    f = New StreamReader(percorsoFile)
                    Try
                        ' Peek returns -1 only at end of stream, so every line, including empty
                        ' ones, becomes one array element.
                        While f.Peek <> -1 ' f.Peek restituisce -1 se non ci sono più caratteri da leggere
                            stringaAppoggio = f.ReadLine()   ' legge la linea successiva del file
                            ' ReDim Preserve reallocates and copies the array on every line. For
                            ' example, after three lines i is 3 and the bounds are 0 to 2.
                            ReDim Preserve matAppoggio(i)
                            matAppoggio(i) = stringaAppoggio
                            i += 1
                        End While
                    Finally
                        ' The reader is closed before the values are used, so the file is released
                        ' even if an assignment later fails.
                        f.Close() ' chiudo il file
                    End Try


                    ' Echoes every loaded line to the console, one per index, before assignment.
                    For i = 0 To UBound(matAppoggio)
                        Console.WriteLine(matAppoggio(i))
                    Next


                    ' Fixed positions 0-17 match the first 18 writes of the save handler. A file
                    ' with too few lines raises an index exception, which is caught below.
                    LvLConCB.SelectedItem = matAppoggio(0)
                    GeomSezCB.SelectedItem = matAppoggio(1)
                    NsdTB.Text = matAppoggio(2)
                    ' Each text box gets focus right after its text is set, in file order, so
                    ' focus ends on EsTB.
                    NsdTB.Focus()
                    MsdTB.Text = matAppoggio(3)
                    MsdTB.Focus()
                    VsdTB.Text = matAppoggio(4)
                    VsdTB.Focus()
                    BaseConfTB.Text = matAppoggio(5)
                    BaseConfTB.Focus()
                    HConfTB.Text = matAppoggio(6)
                    HConfTB.Focus()
                    RCurvConfinTB.Text = matAppoggio(7)
                    RCurvConfinTB.Focus()
                    CopTB.Text = matAppoggio(8)
                    CopTB.Focus()
                    DiamTB.Text = matAppoggio(9)
                    DiamTB.Focus()
                    fcmTB.Text = matAppoggio(10)
                    fcmTB.Focus()
                    AreaArmSupTB.Text = matAppoggio(11)
                    AreaArmSupTB.Focus()
                    AreaArmInfTB.Text = matAppoggio(12)
                    AreaArmInfTB.Focus()
                    AStaffeTB.Text = matAppoggio(13)
                    AStaffeTB.Focus()
                    alphaTB.Text = matAppoggio(14)
                    alphaTB.Focus()
                    sTB.Text = matAppoggio(15)
                    sTB.Focus()
                    fymTB.Text = matAppoggio(16)
                    fymTB.Focus()
                    EsTB.Text = matAppoggio(17)
                    EsTB.Focus()
                    ' CBool has to parse exactly what the save handler wrote for each CheckState.
                    ' Text it cannot convert throws and reaches the invalid-file message.
                    SelRinfFlessione.Checked = CBool(matAppoggio(18))
                    SelRinfTaglio.Checked = CBool(matAppoggio(19))
                    SelRinfConfin.Checked = CBool(matAppoggio(20))

                    ' The flexure block is read only when its check box was restored as checked,
                    ' always from 21-27.
                    If SelRinfFlessione.Checked = True Then

                        RinforzoFlessione.TipRinfCB.SelectedItem = matAppoggio(21)
                        RinforzoFlessione.MatRinfCB.SelectedItem = matAppoggio(22)
                        RinforzoFlessione.ProdCB.SelectedItem = matAppoggio(23)
                        RinforzoFlessione.EsposCB.SelectedItem = matAppoggio(24)
                        RinforzoFlessione.bfTB.Text = matAppoggio(25)
                        RinforzoFlessione.nsTB.Text = matAppoggio(26)
                        RinforzoFlessione.lbTB.Text = matAppoggio(27)
                        ' After filling the flexure sub-form, its save button is clicked
                        ' programmatically, running that button's Click handler as if the user had
                        ' pressed it.
                        RinforzoFlessione.SaveFlessBT.PerformClick()

                    End If

                    ' With flexure present, the shear block is shifted past the 7 flexure lines:
                    ' 21 + 7 = 28, ending at 39.
                    If SelRinfTaglio.Checked = True And SelRinfFlessione.Checked = True Then


                        RinforzoTaglio.TipRinfCB.SelectedItem = matAppoggio(28)
                        RinforzoTaglio.MatRinfCB.SelectedItem = matAppoggio(29)
                        RinforzoTaglio.ProdCB.SelectedItem = matAppoggio(30)
                        RinforzoTaglio.EsposCB.SelectedItem = matAppoggio(31)
                        RinforzoTaglio.DisposCB.SelectedItem = matAppoggio(32)
                        RinforzoTaglio.Dispos2CB.SelectedItem = matAppoggio(33)
                        RinforzoTaglio.bfTB.Text = matAppoggio(34)
                        RinforzoTaglio.nsTB.Text = matAppoggio(35)
                        RinforzoTaglio.lbTB.Text = matAppoggio(36)
                        RinforzoTaglio.betaTB.Text = matAppoggio(37)
                        RinforzoTaglio.hwTBB.Text = matAppoggio(38)
                        RinforzoTaglio.PassoTB.Text = matAppoggio(39)
                        RinforzoTaglio.SaveVBT.PerformClick()

                    ElseIf SelRinfTaglio.Checked = True And SelRinfFlessione.Checked = False Then


                        ' Without flexure, the shear block starts right after the check states, at
                        ' 21, and ends at 32.
                        RinforzoTaglio.TipRinfCB.SelectedItem = matAppoggio(21)
                        RinforzoTaglio.MatRinfCB.SelectedItem = matAppoggio(22)
                        RinforzoTaglio.ProdCB.SelectedItem = matAppoggio(23)
                        RinforzoTaglio.EsposCB.SelectedItem = matAppoggio(24)
                        RinforzoTaglio.DisposCB.SelectedItem = matAppoggio(25)
                        RinforzoTaglio.Dispos2CB.SelectedItem = matAppoggio(26)
                        RinforzoTaglio.bfTB.Text = matAppoggio(27)
                        RinforzoTaglio.nsTB.Text = matAppoggio(28)
                        RinforzoTaglio.lbTB.Text = matAppoggio(29)
                        RinforzoTaglio.betaTB.Text = matAppoggio(30)
                        RinforzoTaglio.hwTBB.Text = matAppoggio(31)
                        RinforzoTaglio.PassoTB.Text = matAppoggio(32)
                        RinforzoTaglio.SaveVBT.PerformClick()

                    End If

                    ' All three present: confinement follows flexure (21-27) and shear (28-39), so
                    ' it occupies 40-48.
                    If SelRinfConfin.Checked = True And SelRinfFlessione.Checked = True And SelRinfTaglio.Checked = True Then


                        RinforzoConfinamento.TipRinfCB.SelectedItem = matAppoggio(40)
                        RinforzoConfinamento.MatRinfCB.SelectedItem = matAppoggio(41)
                        RinforzoConfinamento.ProdCB.SelectedItem = matAppoggio(42)
                        RinforzoConfinamento.EsposCB.SelectedItem = matAppoggio(43)
                        RinforzoConfinamento.DisposCB.SelectedItem = matAppoggio(44)
                        RinforzoConfinamento.bfTB.Text = matAppoggio(45)
                        RinforzoConfinamento.nsTB.Text = matAppoggio(46)
                        RinforzoConfinamento.PassoTB.Text = matAppoggio(47)
                        RinforzoConfinamento.IncTB.Text = matAppoggio(48)
                        RinforzoConfinamento.SaveConfinBT.PerformClick()


                    ElseIf SelRinfConfin.Checked = True And SelRinfFlessione.Checked = True And SelRinfTaglio.Checked = False Then


                        ' Flexure but no shear: 21 + 7 = 28, so confinement spans 28-36.
                        RinforzoConfinamento.TipRinfCB.SelectedItem = matAppoggio(28)
                        RinforzoConfinamento.MatRinfCB.SelectedItem = matAppoggio(29)
                        RinforzoConfinamento.ProdCB.SelectedItem = matAppoggio(30)
                        RinforzoConfinamento.EsposCB.SelectedItem = matAppoggio(31)
                        RinforzoConfinamento.DisposCB.SelectedItem = matAppoggio(32)
                        RinforzoConfinamento.bfTB.Text = matAppoggio(33)
                        RinforzoConfinamento.nsTB.Text = matAppoggio(34)
                        RinforzoConfinamento.PassoTB.Text = matAppoggio(35)
                        RinforzoConfinamento.IncTB.Text = matAppoggio(36)
                        RinforzoConfinamento.SaveConfinBT.PerformClick()


                    ElseIf SelRinfConfin.Checked = True And SelRinfFlessione.Checked = False And SelRinfTaglio.Checked = True Then


                        ' Shear but no flexure: 21 + 12 = 33, so confinement spans 33-41.
                        RinforzoConfinamento.TipRinfCB.SelectedItem = matAppoggio(33)
                        RinforzoConfinamento.MatRinfCB.SelectedItem = matAppoggio(34)
                        RinforzoConfinamento.ProdCB.SelectedItem = matAppoggio(35)
                        RinforzoConfinamento.EsposCB.SelectedItem = matAppoggio(36)
                        RinforzoConfinamento.DisposCB.SelectedItem = matAppoggio(37)
                        RinforzoConfinamento.bfTB.Text = matAppoggio(38)
                        RinforzoConfinamento.nsTB.Text = matAppoggio(39)
                        RinforzoConfinamento.PassoTB.Text = matAppoggio(40)
                        RinforzoConfinamento.IncTB.Text = matAppoggio(41)
                        RinforzoConfinamento.SaveConfinBT.PerformClick()


                    ElseIf SelRinfConfin.Checked = True And SelRinfFlessione.Checked = False And SelRinfTaglio.Checked = False Then

                        ' Confinement alone starts at 21 and spans 21-29. Each branch ends by
                        ' clicking the sub-form's save button, as the other blocks do.
                        RinforzoConfinamento.TipRinfCB.SelectedItem = matAppoggio(21)
                        RinforzoConfinamento.MatRinfCB.SelectedItem = matAppoggio(22)
                        RinforzoConfinamento.ProdCB.SelectedItem = matAppoggio(23)
                        RinforzoConfinamento.EsposCB.SelectedItem = matAppoggio(24)
                        RinforzoConfinamento.DisposCB.SelectedItem = matAppoggio(25)
                        RinforzoConfinamento.bfTB.Text = matAppoggio(26)
                        RinforzoConfinamento.nsTB.Text = matAppoggio(27)
                        RinforzoConfinamento.PassoTB.Text = matAppoggio(28)
                        RinforzoConfinamento.IncTB.Text = matAppoggio(29)
                        RinforzoConfinamento.SaveConfinBT.PerformClick()

                    End If

                    ' Reads the final line by upper bound, matching the save handler's last write
                    ' whatever blocks were present. For example, with flexure only, the last index
                    ' is 28.
                    AslTB.Text = matAppoggio(UBound(matAppoggio))

                End If
            End If
        Catch ex As Exception
            ' Every failure after the dialog is reported the same way: unreadable file, too few
            ' lines, failed CBool or a sub-form handler that throws.
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
