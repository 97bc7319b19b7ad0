' Handles the menu and button events of the slab reinforcement form: checking inputs, clearing
' them, saving and loading a configuration, opening the bundled examples and writing the
' calculation report. Saving writes 25 lines, one per field, in a fixed order. Loading from a
' chosen file or from an example reads those lines back by the same index, so the writer and all
' three readers must change together. Before loading, the RinforzoFlessione form is shown and its
' save button is run once with zero values, then run again after the loaded values are in place.
' The report reads these fields plus computed values held in shared globals.
Imports System.IO
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class RinforzoSolaio
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Hides the flexure details and the flexure verdict label. Nothing is recomputed here, so both
    ''' stay hidden until other code shows them again.
    ''' </summary>
    Private Sub SolettaCollabCB_CheckedChanged(sender As Object, e As EventArgs)
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
    End Sub

    Private Sub SelRinforzo_Click(sender As Object, e As EventArgs) Handles SelRinforzo.Click
        ' These are the seven boxes that must be filled before the reinforcement form opens. A box
        ' holding only spaces counts as filled, since only null or empty text is tested.
        Dim field As Array = New TextBoxX() {LsolaioTB, HTravettoTB, BTravettoTB, HsolettaTB, ITravettiTB, CopriferroTB, fcmTB}
        Dim i As Integer
        Dim notempty As Boolean = True

        ' The loop stops at the first empty box, and notempty then decides between opening
        ' RinforzoFlessione and warning the user.
        For i = 0 To UBound(field)
            If String.IsNullOrEmpty(field(i).Text) Then
                notempty = False
                Exit For
            End If
        Next i

        If notempty = True Then
            RinforzoFlessione.Show()
        Else
            ' These are shared MessageBoxEx settings. They are set before each show, so every box
            ' raised by this form looks the same wherever it comes from.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Inserire caratteristiche geometriche del solaio e caratteristiche meccaniche del calcestruzzo.", "ATTENZIONE")
            ' A second pass moves focus to the first empty box so the user lands on it. For
            ' example, with LsolaioTB filled and HTravettoTB empty, focus goes to HTravettoTB.
            For i = 0 To UBound(field)
                If String.IsNullOrEmpty(field(i).Text) Then
                    field(i).Focus()
                    Exit For
                End If
            Next i
            Exit Sub
        End If
    End Sub

    Private Sub ITravettiTB_Validated(sender As Object, e As EventArgs) Handles ITravettiTB.Validated
        Try
            ITravettiTB.Text = Replace(ITravettiTB.Text, ".", ",")
            Sbs_Global = Convert.ToDouble(ITravettiTB.Text)
        Catch ex As Exception
            ITravettiTB.Text = ""
        End Try
    End Sub

    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiServizioToolStripMenuItem.Click
        ToS.Show()
    End Sub

    Private Sub InformazioniSuPritaTraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuPritaTraToolStripMenuItem.Click
        Info.Show()
    End Sub

    Private Sub NuovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem.Click
        ' Clears the load, geometry, material and reinforcement summary fields. Combo boxes,
        ' AutoQSLU, the fields inside RinforzoFlessione and the flexure results are left as they
        ' are.
        Gk1TB.Text = ""
        Gk2TB.Text = ""
        QkTB.Text = ""
        QSLUTB.Text = ""
        LsolaioTB.Text = ""
        HTravettoTB.Text = ""
        BTravettoTB.Text = ""
        HsolettaTB.Text = ""
        ITravettiTB.Text = ""
        CopriferroTB.Text = ""
        fcmTB.Text = ""
        AreaArmInfTB.Text = ""
        AreaArmSUPTB.Text = ""
        fymTB.Text = ""
        EsTB.Text = ""
        bfFTB.Text = ""
        tfFTB.Text = ""
        nsFTB.Text = ""
        LedFTB.Text = ""
        TipologiaFLBL.Text = ""
        MaterialeFLBL.Text = ""
        ProdFLBL.Text = ""
    End Sub

    ''' <summary>
    ''' Saving is allowed only when SelRinforzo's caption reads "Modifica". Any exception during the
    ''' save shows an error message.
    ''' </summary>
    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click
        Try
            ' The save folder under My Documents is created if absent, so the dialog can open in
            ' it.
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            If SelRinforzo.Text = "Modifica" Then
                Dim dlg As New SaveFileDialog()
                dlg.Filter = "File di configurazione|*.velvodor"
                dlg.Title = "Salva configurazione"
                dlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi"
                If dlg.ShowDialog() = DialogResult.OK Then
                    If dlg.FileName <> "" Then
                        ' A StreamWriter on this path overwrites any existing file with the same
                        ' name.
                        Dim Str1 As String = System.IO.Path.GetFullPath(dlg.FileName)
                        Console.WriteLine(Str1)
                        Using objWriter As New System.IO.StreamWriter(Str1)
                            objWriter.WriteLine(Gk1TB.Text)
                            objWriter.WriteLine(Gk2TB.Text)
                            objWriter.WriteLine(QkTB.Text)
                            objWriter.WriteLine(QSLUTB.Text)
                            objWriter.WriteLine(AutoQSLU.CheckState)
                            objWriter.WriteLine(LsolaioTB.Text)
                            objWriter.WriteLine(HTravettoTB.Text)
                            objWriter.WriteLine(BTravettoTB.Text)
                            objWriter.WriteLine(HsolettaTB.Text)
                            objWriter.WriteLine(ITravettiTB.Text)
                            objWriter.WriteLine(CopriferroTB.Text)
                            objWriter.WriteLine(LvLConCB.SelectedItem)
                            objWriter.WriteLine(fcmTB.Text)
                            objWriter.WriteLine(AreaArmInfTB.Text)
                            objWriter.WriteLine(AreaArmSUPTB.Text)
                            objWriter.WriteLine(fymTB.Text)
                            objWriter.WriteLine(EsTB.Text)
                            objWriter.WriteLine(RinforzoFlessione.TipRinfCB.SelectedItem)
                            objWriter.WriteLine(RinforzoFlessione.MatRinfCB.SelectedItem)
                            objWriter.WriteLine(RinforzoFlessione.ProdCB.SelectedItem)
                            objWriter.WriteLine(RinforzoFlessione.EsposCB.SelectedItem)
                            objWriter.WriteLine(RinforzoFlessione.bfTB.Text)
                            objWriter.WriteLine(RinforzoFlessione.tfTB.Text)
                            objWriter.WriteLine(RinforzoFlessione.nsTB.Text)
                            objWriter.WriteLine(RinforzoFlessione.lbTB.Text)
                        End Using
                    End If
                End If
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare prima tutti i campi.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Catch ex As Exception
            ' Errors from folder creation, the dialog or the writing all end here with one generic
            ' message.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile salvare il file.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Try
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            ' arr stays Nothing until the first line is read. An empty file therefore makes UBound
            ' throw, and the catch reports the file as invalid.
            Dim arr() As String = Nothing
            Dim strLine As String = ""
            Dim file As New OpenFileDialog
            file.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi"
            If (file.ShowDialog() = DialogResult.OK) Then
                If (file.FileName <> "") Then
                    Dim Str1 As String = System.IO.Path.GetFullPath(file.FileName)
                    Dim i As Integer
                    ' The reinforcement form is opened, and its save button is run with width,
                    ' layer count and length set to "0" before any reading. The loaded values
                    ' replace these below.
                    RinforzoFlessione.Show()
                    RinforzoFlessione.bfTB.Text = "0"
                    RinforzoFlessione.nsTB.Text = "0"
                    RinforzoFlessione.lbTB.Text = "0"
                    RinforzoFlessione.SaveFlessBT.PerformClick()
                    Using objReader As New IO.StreamReader(Str1)
                        ' Reads every line. ReDim Preserve grows arr by one slot per line, so arr
                        ' ends with exactly as many entries as the file has lines.
                        Do While objReader.Peek() <> -1
                            strLine = objReader.ReadLine()
                            ReDim Preserve arr(i)
                            arr(i) = strLine
                            i += 1
                        Loop
                    End Using
                    For i = 0 To UBound(arr)
                        Console.WriteLine(arr(i))
                    Next i
                    ' A file with fewer than 25 lines raises an index error at the first missing
                    ' index and lands in the catch. The fields before that index are already
                    ' filled by then.
                    Gk1TB.Text = arr(0)
                    ' Each Focus call moves focus off the previous box, which raises that box's
                    ' Validated handler on the value just loaded; for ITravettiTB this refreshes
                    ' Sbs_Global. The final FlessioneBT.Focus does the same for EsTB.
                    Gk1TB.Focus()
                    Gk2TB.Text = arr(1)
                    Gk2TB.Focus()
                    QkTB.Text = arr(2)
                    QkTB.Focus()
                    ' Auto before its text: unticking it clears the box.
                    AutoQSLU.Checked = CBool(arr(4))
                    QSLUTB.Text = arr(3)
                    QSLUTB.Focus()
                    LsolaioTB.Text = arr(5)
                    LsolaioTB.Focus()
                    HTravettoTB.Text = arr(6)
                    HTravettoTB.Focus()
                    BTravettoTB.Text = arr(7)
                    BTravettoTB.Focus()
                    HsolettaTB.Text = arr(8)
                    HsolettaTB.Focus()
                    ITravettiTB.Text = arr(9)
                    ITravettiTB.Focus()
                    CopriferroTB.Text = arr(10)
                    CopriferroTB.Focus()
                    LvLConCB.SelectedItem = arr(11)
                    fcmTB.Text = arr(12)
                    fcmTB.Focus()
                    AreaArmInfTB.Text = arr(13)
                    AreaArmInfTB.Focus()
                    AreaArmSUPTB.Text = arr(14)
                    AreaArmSUPTB.Focus()
                    fymTB.Text = arr(15)
                    fymTB.Focus()
                    EsTB.Text = arr(16)
                    EsTB.Focus()
                    ' The combo choices inside RinforzoFlessione are restored from the saved text,
                    ' followed by its text boxes, in the same order the save handler wrote them.
                    RinforzoFlessione.TipRinfCB.SelectedItem = arr(17)
                    RinforzoFlessione.MatRinfCB.SelectedItem = arr(18)
                    RinforzoFlessione.ProdCB.SelectedItem = arr(19)
                    RinforzoFlessione.EsposCB.SelectedItem = arr(20)
                    RinforzoFlessione.bfTB.Text = arr(21)
                    RinforzoFlessione.tfTB.Text = arr(22)
                    RinforzoFlessione.nsTB.Text = arr(23)
                    RinforzoFlessione.lbTB.Text = arr(24)
                    FlessioneBT.Focus()
                End If
            End If
            ' Runs the reinforcement form's save button again when lb holds text. This check also
            ' runs after a cancelled dialog, where lbTB still holds whatever it held before.
            If RinforzoFlessione.lbTB.Text <> "" Then
                RinforzoFlessione.SaveFlessBT.PerformClick()
            End If
            Return
        Catch ex As Exception
            ' Every failure shows this same invalid-file message, whether it comes from a short or
            ' empty file or from a bad CBool conversion.
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the first bundled example without a dialog. The steps and the line layout match the
    ''' Apri handler, so a change to the file format must reach this handler too.
    ''' </summary>
    Private Sub SolaioN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SolaioN1ToolStripMenuItem.Click
        Try
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            Dim dir As String = My.Application.Info.DirectoryPath
            Dim arr() As String = Nothing
            Dim strLine As String = ""
            Dim i As Integer
            ' The path is built from the executable's folder, so the example must ship in a
            ' bin\examples subfolder beside it. A missing file throws when the reader opens and
            ' ends in the catch.
            Dim Str1 As String = dir & "\bin\examples\Solaio_1.velvodor"
            RinforzoFlessione.Show()
            RinforzoFlessione.bfTB.Text = "0"
            RinforzoFlessione.nsTB.Text = "0"
            RinforzoFlessione.lbTB.Text = "0"
            RinforzoFlessione.SaveFlessBT.PerformClick()
            Dim objReader As New IO.StreamReader(Str1)
            Do While objReader.Peek() <> -1
                strLine = objReader.ReadLine()
                ReDim Preserve arr(i)
                arr(i) = strLine
                i += 1
            Loop
            ' The reader is closed explicitly once the loop has consumed every line.
            objReader.Close()
            For i = 0 To UBound(arr)
                Console.WriteLine(arr(i))
            Next i
            Gk1TB.Text = arr(0)
            Gk1TB.Focus()
            Gk2TB.Text = arr(1)
            Gk2TB.Focus()
            QkTB.Text = arr(2)
            QkTB.Focus()
            ' Here QSLUTB is set before AutoQSLU, the reverse of the order in the Apri handler.
            QSLUTB.Text = arr(3)
            QSLUTB.Focus()
            AutoQSLU.Checked = CBool(arr(4))
            LsolaioTB.Text = arr(5)
            LsolaioTB.Focus()
            HTravettoTB.Text = arr(6)
            HTravettoTB.Focus()
            BTravettoTB.Text = arr(7)
            BTravettoTB.Focus()
            HsolettaTB.Text = arr(8)
            HsolettaTB.Focus()
            ITravettiTB.Text = arr(9)
            ITravettiTB.Focus()
            CopriferroTB.Text = arr(10)
            CopriferroTB.Focus()
            LvLConCB.SelectedItem = arr(11)
            fcmTB.Text = arr(12)
            fcmTB.Focus()
            AreaArmInfTB.Text = arr(13)
            AreaArmInfTB.Focus()
            AreaArmSUPTB.Text = arr(14)
            AreaArmSUPTB.Focus()
            fymTB.Text = arr(15)
            fymTB.Focus()
            EsTB.Text = arr(16)
            EsTB.Focus()
            RinforzoFlessione.TipRinfCB.SelectedItem = arr(17)
            RinforzoFlessione.MatRinfCB.SelectedItem = arr(18)
            RinforzoFlessione.ProdCB.SelectedItem = arr(19)
            RinforzoFlessione.EsposCB.SelectedItem = arr(20)
            RinforzoFlessione.bfTB.Text = arr(21)
            RinforzoFlessione.tfTB.Text = arr(22)
            RinforzoFlessione.nsTB.Text = arr(23)
            RinforzoFlessione.lbTB.Text = arr(24)
            FlessioneBT.Focus()
            If RinforzoFlessione.lbTB.Text <> "" Then
                RinforzoFlessione.SaveFlessBT.PerformClick()
            End If
            Return
        Catch ex As Exception
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the first example handler, but reading Solaio_2.velvodor instead. The line
    ''' layout is again the one the save handler writes.
    ''' </summary>
    Private Sub SolaioN2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SolaioN2ToolStripMenuItem.Click
        Try
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Velvodor Concrete\Salvataggi")
            End If
            Dim dir As String = My.Application.Info.DirectoryPath
            Dim arr() As String = Nothing
            Dim strLine As String = ""
            Dim i As Integer
            Dim Str1 As String = dir & "\bin\examples\Solaio_2.velvodor"
            RinforzoFlessione.Show()
            RinforzoFlessione.bfTB.Text = "0"
            RinforzoFlessione.nsTB.Text = "0"
            RinforzoFlessione.lbTB.Text = "0"
            RinforzoFlessione.SaveFlessBT.PerformClick()
            Dim objReader As New IO.StreamReader(Str1)
            Do While objReader.Peek() <> -1
                strLine = objReader.ReadLine()
                ReDim Preserve arr(i)
                arr(i) = strLine
                i += 1
            Loop
            objReader.Close()
            For i = 0 To UBound(arr)
                Console.WriteLine(arr(i))
            Next i
            Gk1TB.Text = arr(0)
            Gk1TB.Focus()
            Gk2TB.Text = arr(1)
            Gk2TB.Focus()
            QkTB.Text = arr(2)
            QkTB.Focus()
            ' As in the first example, QSLUTB is filled before AutoQSLU is set from index 4.
            QSLUTB.Text = arr(3)
            QSLUTB.Focus()
            AutoQSLU.Checked = CBool(arr(4))
            LsolaioTB.Text = arr(5)
            LsolaioTB.Focus()
            HTravettoTB.Text = arr(6)
            HTravettoTB.Focus()
            BTravettoTB.Text = arr(7)
            BTravettoTB.Focus()
            HsolettaTB.Text = arr(8)
            HsolettaTB.Focus()
            ITravettiTB.Text = arr(9)
            ITravettiTB.Focus()
            CopriferroTB.Text = arr(10)
            CopriferroTB.Focus()
            LvLConCB.SelectedItem = arr(11)
            fcmTB.Text = arr(12)
            fcmTB.Focus()
            AreaArmInfTB.Text = arr(13)
            AreaArmInfTB.Focus()
            AreaArmSUPTB.Text = arr(14)
            AreaArmSUPTB.Focus()
            fymTB.Text = arr(15)
            fymTB.Focus()
            EsTB.Text = arr(16)
            EsTB.Focus()
            RinforzoFlessione.TipRinfCB.SelectedItem = arr(17)
            RinforzoFlessione.MatRinfCB.SelectedItem = arr(18)
            RinforzoFlessione.ProdCB.SelectedItem = arr(19)
            RinforzoFlessione.EsposCB.SelectedItem = arr(20)
            RinforzoFlessione.bfTB.Text = arr(21)
            RinforzoFlessione.tfTB.Text = arr(22)
            RinforzoFlessione.nsTB.Text = arr(23)
            RinforzoFlessione.lbTB.Text = arr(24)
            FlessioneBT.Focus()
            ' Reruns the reinforcement save with the example's values once lb has been filled.
            If RinforzoFlessione.lbTB.Text <> "" Then
                RinforzoFlessione.SaveFlessBT.PerformClick()
            End If
            Return
        Catch ex As Exception
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Closes every open form of the application, including RinforzoFlessione.
        Application.Exit()
    End Sub

    Private Sub RelazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelazioneToolStripMenuItem.Click
        ' The menu item only mirrors RelazioneBT while the button is enabled, so a disabled report
        ' cannot be reached from the menu either.
        If RelazioneBT.Enabled = True Then
            RelazioneBT.PerformClick()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Writes the calculation report: the screen's data in the order it shows them, the chosen FRP
    ''' and the flexure check with its verdict.
    ''' </summary>
    Private Sub RelazioneBT_Click(sender As Object, e As EventArgs) Handles RelazioneBT.Click
        Try
            ' Every call between Inizia and Mostra builds the report. Voce takes a label, a value
            ' and, where one is given, a unit.
            ScritturaRelazione.Inizia("Relazione di calcolo - Solaio in c.a. rinforzato con FRP")
            Sezione("Analisi dei carichi")
            ' SelectedItem values are passed as objects and are Nothing when no item is chosen.
            Voce("Vincoli", VincoliCB.SelectedItem)
            Voce("Gk1", Gk1TB.Text, "kN/m²")
            Voce("Gk2", Gk2TB.Text, "kN/m²")
            Voce("Qk", QkTB.Text, "kN/m²")
            Voce("QSLU", QSLUTB.Text, "kN/m²")
            Sezione("Caratteristiche geometriche")
            Voce("Luce solaio", LsolaioTB.Text, "cm")
            Voce("Altezza travetto", HTravettoTB.Text, "cm")
            Voce("Base travetto", BTravettoTB.Text, "cm")
            Voce("Altezza soletta", HsolettaTB.Text, "cm")
            Voce("Interasse travetti", ITravettiTB.Text, "cm")
            Voce("Copriferro", CopriferroTB.Text, "cm")
            Sezione("Materiali")
            Voce("Livello di conoscenza", LvLConCB.SelectedItem)
            ' FattConfTB, ftmTB, EcmTB, fcdTB and fydTB are reported as displayed. Nothing is
            ' recomputed here, so they reflect whatever other code last wrote into them.
            Voce("Fattore di confidenza", FattConfTB.Text)
            Voce("fcm", fcmTB.Text, "MPa")
            Voce("fctm", ftmTB.Text, "MPa")
            Voce("Ec", EcmTB.Text, "MPa")
            Voce("fcd", fcdTB.Text, "MPa")
            Voce("Area armatura superiore", AreaArmSUPTB.Text, "mm²")
            Voce("Area armatura inferiore", AreaArmInfTB.Text, "mm²")
            Voce("fym", fymTB.Text, "MPa")
            Voce("Es", EsTB.Text, "MPa")
            Voce("fyd", fydTB.Text, "MPa")
            Sezione("Rinforzo a flessione")
            ' Type, material and product come from this form's labels, while Ef, ffk and εfk are
            ' read from the RinforzoFlessione boxes.
            Voce("Tipologia", TipologiaFLBL.Text)
            Voce("Materiale", MaterialeFLBL.Text)
            Voce("Prodotto", ProdFLBL.Text)
            Voce("Ef", RinforzoFlessione.EfTB.Text, "MPa")
            Voce("ffk", RinforzoFlessione.ffkTB.Text, "MPa")
            Voce("εfk", RinforzoFlessione.epsfkTB.Text, "%")
            ' SFeta_Global is passed as a raw number, unlike the moments below, which are
            ' formatted first.
            Voce("ηa", SFeta_Global)
            Voce("Larghezza bf", bfFTB.Text, "mm")
            Voce("Spessore tf", tfFTB.Text, "mm")
            Voce("Numero strati", nsFTB.Text)
            Voce("Lunghezza di ancoraggio lb", LedFTB.Text, "mm")
            Sezione("Verifica a flessione")
            ' Moments are formatted to one decimal with the current culture, so 12.345 becomes
            ' "12.3" or "12,3" depending on the culture. εfd keeps five decimals.
            Voce("Msd", SFMsd_Global.ToString("N1"), "kN·m")
            Voce("Mcr", SFMcr_Global.ToString("N1"), "kN·m")
            Voce("Mrd", SFMrd_Global.ToString("N1"), "kN·m")
            Voce("εfd", Sepsfd_Global.ToString("N5"))
            Voce("Esito", FlessioneLBL.Text)
            ScritturaRelazione.Mostra()
        Catch ex As Exception
            ' Any exception while building or showing the report is handed to Errore instead of a
            ' message box.
            ScritturaRelazione.Errore(ex)
        End Try
    End Sub
End Class
