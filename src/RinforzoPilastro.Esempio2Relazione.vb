' Loads a bundled example pillar into the form, clears the result indicators when some inputs
' change, and writes the calculation report. The example loader reads the file into an array of
' lines and fills the main inputs by fixed index. It then fills the reinforcement sub-forms at
' offsets that depend on which reinforcement kinds the file flags, and clicks each sub-form's save
' button. The text-change handlers hide the three verdict labels and detail buttons and disable
' the report button. The report handler uses those labels' visibility to decide which checks to
' print, so a check appears only if no watched input changed after it ran.
Imports System.IO

Partial Public Class RinforzoPilastro
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub PilastroN2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PilastroN2ToolStripMenuItem.Click
        Try
            ' Runs the New menu command first, so the example is applied on top of whatever that
            ' command leaves rather than on the current inputs.
            NuovoToolStripMenuItem.PerformClick()


            ' Makes sure the save folder under My Documents exists; the example itself is read
            ' from the application folder, not from here.
            If Not Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi") Then
                Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Minoza\Velvodor Concrete\Salvataggi")
            End If

            ' LineArray stays Nothing if the file has no lines; UBound then throws and the Catch
            ' reports the file as invalid.
            Dim LineArray() As String = Nothing
            Dim CurrentLine As String = ""
            Dim textFile As System.IO.StreamReader
            Dim i As Integer

            Dim ExampleDirectoryPath As String = My.Application.Info.DirectoryPath & "\bin\examples\Pilastro2.velvodor"
            ' A missing example file throws here and ends in the same invalid-file message.
            textFile = New System.IO.StreamReader(ExampleDirectoryPath)

            ' Peek returns -1 at end of stream; each line grows the array by one, so after n lines
            ' UBound is n-1.
            Do While textFile.Peek <> -1
                CurrentLine = textFile.ReadLine
                ReDim Preserve LineArray(i)
                LineArray(i) = CurrentLine
                i = i + 1
            Loop
            textFile.Close()

            ' Echoes every line to the console; i is reused here as the loop index.
            For i = 0 To UBound(LineArray)
                Console.WriteLine(LineArray(i))
            Next

            LvLConCB.SelectedItem = LineArray(0)
            GeomSezCB.SelectedItem = LineArray(1)
            NsdTB.Text = LineArray(2)
            NsdTB.Focus()
            MsdTB.Text = LineArray(3)
            MsdTB.Focus()
            VsdTB.Text = LineArray(4)
            VsdTB.Focus()
            BaseConfTB.Text = LineArray(5)
            BaseConfTB.Focus()
            HConfTB.Text = LineArray(6)
            HConfTB.Focus()
            RCurvConfinTB.Text = LineArray(7)
            RCurvConfinTB.Focus()
            CopTB.Text = LineArray(8)
            CopTB.Focus()
            DiamTB.Text = LineArray(9)
            DiamTB.Focus()
            fcmTB.Text = LineArray(10)
            fcmTB.Focus()
            AreaArmSupTB.Text = LineArray(11)
            AreaArmSupTB.Focus()
            AreaArmInfTB.Text = LineArray(12)
            AreaArmInfTB.Focus()
            AStaffeTB.Text = LineArray(13)
            AStaffeTB.Focus()
            alphaTB.Text = LineArray(14)
            alphaTB.Focus()
            sTB.Text = LineArray(15)
            sTB.Focus()
            fymTB.Text = LineArray(16)
            fymTB.Focus()
            EsTB.Text = LineArray(17)
            EsTB.Focus()

            ' Each flag must be text CBool can convert, such as True or False; any other text
            ' throws and the whole load is reported as invalid.
            SelRinfFlessione.Checked = CBool(LineArray(18))
            SelRinfTaglio.Checked = CBool(LineArray(19))
            SelRinfConfin.Checked = CBool(LineArray(20))

            ' The flexure block takes 7 lines (21 to 27); clicking SaveFlessBT runs that
            ' sub-form's save with the values just set.
            If SelRinfFlessione.Checked Then
                RinforzoFlessione.TipRinfCB.SelectedItem = LineArray(21)
                RinforzoFlessione.MatRinfCB.SelectedItem = LineArray(22)
                RinforzoFlessione.ProdCB.SelectedItem = LineArray(23)
                RinforzoFlessione.EsposCB.SelectedItem = LineArray(24)
                RinforzoFlessione.bfTB.Text = LineArray(25)
                RinforzoFlessione.nsTB.Text = LineArray(26)
                RinforzoFlessione.lbTB.Text = LineArray(27)
                RinforzoFlessione.SaveFlessBT.PerformClick()
            End If

            ' The shear block takes 12 lines: 28 to 39 when a flexure block precedes it, otherwise
            ' 21 to 32.
            If SelRinfTaglio.Checked And SelRinfFlessione.Checked Then
                RinforzoTaglio.TipRinfCB.SelectedItem = LineArray(28)
                RinforzoTaglio.MatRinfCB.SelectedItem = LineArray(29)
                RinforzoTaglio.ProdCB.SelectedItem = LineArray(30)
                RinforzoTaglio.EsposCB.SelectedItem = LineArray(31)
                RinforzoTaglio.DisposCB.SelectedItem = LineArray(32)
                RinforzoTaglio.Dispos2CB.SelectedItem = LineArray(33)
                RinforzoTaglio.bfTB.Text = LineArray(34)
                RinforzoTaglio.nsTB.Text = LineArray(35)
                RinforzoTaglio.lbTB.Text = LineArray(36)
                RinforzoTaglio.betaTB.Text = LineArray(37)
                RinforzoTaglio.hwTBB.Text = LineArray(38)
                RinforzoTaglio.PassoTB.Text = LineArray(39)
                RinforzoTaglio.SaveVBT.PerformClick()
            ElseIf SelRinfTaglio.Checked And Not SelRinfFlessione.Checked Then
                RinforzoTaglio.TipRinfCB.SelectedItem = LineArray(21)
                RinforzoTaglio.MatRinfCB.SelectedItem = LineArray(22)
                RinforzoTaglio.ProdCB.SelectedItem = LineArray(23)
                RinforzoTaglio.EsposCB.SelectedItem = LineArray(24)
                RinforzoTaglio.DisposCB.SelectedItem = LineArray(25)
                RinforzoTaglio.Dispos2CB.SelectedItem = LineArray(26)
                RinforzoTaglio.bfTB.Text = LineArray(27)
                RinforzoTaglio.nsTB.Text = LineArray(28)
                RinforzoTaglio.lbTB.Text = LineArray(29)
                RinforzoTaglio.betaTB.Text = LineArray(30)
                RinforzoTaglio.hwTBB.Text = LineArray(31)
                RinforzoTaglio.PassoTB.Text = LineArray(32)
                RinforzoTaglio.SaveVBT.PerformClick()
            End If

            ' The confinement block takes 9 lines, starting at 21, plus 7 if flexure is flagged,
            ' plus 12 if shear is: all three gives 40, flexure only 28, shear only 33, neither 21.
            If SelRinfConfin.Checked And SelRinfFlessione.Checked And SelRinfTaglio.Checked Then
                RinforzoConfinamento.TipRinfCB.SelectedItem = LineArray(40)
                RinforzoConfinamento.MatRinfCB.SelectedItem = LineArray(41)
                RinforzoConfinamento.ProdCB.SelectedItem = LineArray(42)
                RinforzoConfinamento.EsposCB.SelectedItem = LineArray(43)
                RinforzoConfinamento.DisposCB.SelectedItem = LineArray(44)
                RinforzoConfinamento.bfTB.Text = LineArray(45)
                RinforzoConfinamento.nsTB.Text = LineArray(46)
                RinforzoConfinamento.PassoTB.Text = LineArray(47)
                RinforzoConfinamento.IncTB.Text = LineArray(48)
                RinforzoConfinamento.SaveConfinBT.PerformClick()
            ElseIf SelRinfConfin.Checked And SelRinfFlessione.Checked And Not SelRinfTaglio.Checked Then
                RinforzoConfinamento.TipRinfCB.SelectedItem = LineArray(28)
                RinforzoConfinamento.MatRinfCB.SelectedItem = LineArray(29)
                RinforzoConfinamento.ProdCB.SelectedItem = LineArray(30)
                RinforzoConfinamento.EsposCB.SelectedItem = LineArray(31)
                RinforzoConfinamento.DisposCB.SelectedItem = LineArray(32)
                RinforzoConfinamento.bfTB.Text = LineArray(33)
                RinforzoConfinamento.nsTB.Text = LineArray(34)
                RinforzoConfinamento.PassoTB.Text = LineArray(35)
                RinforzoConfinamento.IncTB.Text = LineArray(36)
                RinforzoConfinamento.SaveConfinBT.PerformClick()
            ElseIf SelRinfConfin.Checked And Not SelRinfFlessione.Checked And SelRinfTaglio.Checked Then
                RinforzoConfinamento.TipRinfCB.SelectedItem = LineArray(33)
                RinforzoConfinamento.MatRinfCB.SelectedItem = LineArray(34)
                RinforzoConfinamento.ProdCB.SelectedItem = LineArray(35)
                RinforzoConfinamento.EsposCB.SelectedItem = LineArray(36)
                RinforzoConfinamento.DisposCB.SelectedItem = LineArray(37)
                RinforzoConfinamento.bfTB.Text = LineArray(38)
                RinforzoConfinamento.nsTB.Text = LineArray(39)
                RinforzoConfinamento.PassoTB.Text = LineArray(40)
                RinforzoConfinamento.IncTB.Text = LineArray(41)
                RinforzoConfinamento.SaveConfinBT.PerformClick()
            ElseIf SelRinfConfin.Checked And Not SelRinfFlessione.Checked And Not SelRinfTaglio.Checked Then
                RinforzoConfinamento.TipRinfCB.SelectedItem = LineArray(21)
                RinforzoConfinamento.MatRinfCB.SelectedItem = LineArray(22)
                RinforzoConfinamento.ProdCB.SelectedItem = LineArray(23)
                RinforzoConfinamento.EsposCB.SelectedItem = LineArray(24)
                RinforzoConfinamento.DisposCB.SelectedItem = LineArray(25)
                RinforzoConfinamento.bfTB.Text = LineArray(26)
                RinforzoConfinamento.nsTB.Text = LineArray(27)
                RinforzoConfinamento.PassoTB.Text = LineArray(28)
                RinforzoConfinamento.IncTB.Text = LineArray(29)
                RinforzoConfinamento.SaveConfinBT.PerformClick()
            End If
            AslTB.Text = LineArray(UBound(LineArray))

        Catch ex As Exception
            ' Any exception in the sequence, including inside a sub-form save, ends here; fields
            ' set before the failure keep their new values.
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Hides all three verdicts and detail buttons and disables the report, so the report never
    ''' lists checks computed with an older cover value.
    ''' </summary>
    Private Sub CopTB_TextChanged(sender As Object, e As EventArgs) Handles CopTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' Same reset as for the cover, triggered by the top reinforcement area.
    ''' </summary>
    Private Sub AreaArmSupTB_TextChanged(sender As Object, e As EventArgs) Handles AreaArmSupTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' Same reset again, triggered by the bottom reinforcement area.
    ''' </summary>
    Private Sub AreaArmInfTB_TextChanged(sender As Object, e As EventArgs) Handles AreaArmInfTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' The menu entry only forwards to the report button, and does nothing while that button is
    ''' disabled.
    ''' </summary>
    Private Sub RelazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelazioneToolStripMenuItem.Click
        If RelazioneBT.Enabled = True Then
            RelazioneBT.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Writes the calculation report: the screen's data in the order it shows them, the chosen FRP
    ''' and each check that has been run, with its verdict.
    ''' </summary>
    Private Sub RelazioneBT_Click(sender As Object, e As EventArgs) Handles RelazioneBT.Click
        ' The report is built between Inizia and Mostra; any exception along the way goes to
        ' ScritturaRelazione.Errore instead of Mostra.
        Try
            ScritturaRelazione.Inizia("Relazione di calcolo - Pilastro in c.a. rinforzato con FRP")
            Sezione("Conoscenza e sollecitazioni")
            Voce("Livello di conoscenza", LvLConCB.SelectedItem)
            Voce("Fattore di confidenza", FattConfTB.Text)
            Voce("Nsd", NsdTB.Text, "kN")
            Voce("Msd", MsdTB.Text, "kN·m")
            Voce("Vsd", VsdTB.Text, "kN")
            Sezione("Caratteristiche geometriche")
            Voce("Forma sezione", GeomSezCB.SelectedItem)
            ' A shape of Circolare lists diameter and area; any other shape lists base, height and
            ' corner radius.
            If GeomSezCB.SelectedItem = "Circolare" Then
                Voce("Diametro", DiamTB.Text, "cm")
                Voce("Area sezione trasversale", AcTB.Text, "cm²")
            Else
                Voce("Base", BaseConfTB.Text, "cm")
                Voce("Altezza", HConfTB.Text, "cm")
                Voce("Raggio di curvatura spigolo", RCurvConfinTB.Text, "cm")
            End If
            Voce("Copriferro", CopTB.Text, "cm")
            Sezione("Materiali")
            Voce("fcm", fcmTB.Text, "MPa")
            Voce("fctm", ftmTB.Text, "MPa")
            Voce("Ec", EcmTB.Text, "MPa")
            Voce("fcd", fcdTB.Text, "MPa")
            ' The same shape test picks the reinforcement lines: circular sections show the total
            ' longitudinal area from AslTB, the others the top and bottom areas.
            If GeomSezCB.SelectedItem = "Circolare" Then
                Voce("Area armatura longitudinale", AslTB.Text, "mm²")
            Else
                Voce("Area armatura superiore", AreaArmSupTB.Text, "mm²")
                Voce("Area armatura inferiore", AreaArmInfTB.Text, "mm²")
            End If
            Voce("Area armatura trasversale", AStaffeTB.Text, "mm²")
            Voce("Inclinazione armatura trasversale", alphaTB.Text, "°")
            Voce("Passo armatura trasversale", sTB.Text, "cm")
            Voce("fym", fymTB.Text, "MPa")
            Voce("Es", EsTB.Text, "MPa")
            Voce("fyd", fydTB.Text, "MPa")
            ' Each reinforcement section appears only while its module panel is visible; the
            ' product text comes from the sub-form's combo boxes, while the figures come from the
            ' shared _Global values.
            If ModRinfFlessione.Visible Then
                With RinforzoFlessione
                    Sezione("Rinforzo a pressoflessione")
                    Voce("Prodotto", .TipRinfCB.SelectedItem & ", " & .MatRinfCB.SelectedItem & ", " & .ProdCB.SelectedItem)
                    Voce("Ef", PFEf_Global, "MPa")
                    Voce("ffk", PFffk_Global, "MPa")
                    Voce("ηa", PFeta_Global)
                    Voce("Larghezza bf", PFbf_Global, "mm")
                    Voce("Spessore tf", PFtf_Global, "mm")
                    Voce("Numero strati", PFns_Global)
                    Voce("Lunghezza di ancoraggio lb", PFlb_Global, "mm")
                End With
            End If
            If ModRinfTaglio.Visible Then
                With RinforzoTaglio
                    Sezione("Rinforzo a taglio")
                    Voce("Prodotto", .TipRinfCB.SelectedItem & ", " & .MatRinfCB.SelectedItem & ", " & .ProdCB.SelectedItem)
                    ' PTadU_Global True prints Ad U, False prints In avvolgimento.
                    Voce("Disposizione", If(PTadU_Global, "Ad U", "In avvolgimento"))
                    Voce("Ef", PTEf_Global, "MPa")
                    Voce("ffk", PTffk_Global, "MPa")
                    Voce("ηa", PTeta_Global)
                    Voce("Larghezza bf", PTbf_Global, "mm")
                    Voce("Passo pf", PTpf_Global, "mm")
                    Voce("Spessore tf", PTtf_Global, "mm")
                    Voce("Numero strati", PTns_Global)
                    Voce("Inclinazione fibre β", PTbeta_Global, "°")
                End With
            End If
            If ModRinfConfin.Visible Then
                With RinforzoConfinamento
                    Sezione("Rinforzo di confinamento")
                    Voce("Prodotto", .TipRinfCB.SelectedItem & ", " & .MatRinfCB.SelectedItem & ", " & .ProdCB.SelectedItem)
                    ' PCContinuo True prints Continua, False prints Discontinua.
                    Voce("Disposizione", If(PCContinuo, "Continua", "Discontinua"))
                    Voce("Ef", PCEf_Global, "MPa")
                    Voce("ηa", PCeta_Global)
                    Voce("Larghezza bf", PCbf_Global, "mm")
                    Voce("Passo pf", PCpf_Global, "mm")
                    Voce("Spessore tf", PCtf_Global, "mm")
                    Voce("Numero strati", PCns_Global)
                End With
            End If
            ' A check section is printed only while its verdict label is visible. Values use
            ' format N1, so 1234.56 becomes 1,234.6, with separators following the current
            ' culture.
            If FlessioneLBL.Visible Then
                Sezione("Verifica a pressoflessione")
                Voce("Msd", PFMsd_Global.ToString("N1"), "kN·m")
                Voce("Mrd", PFMrd_Global.ToString("N1"), "kN·m")
                Voce("Esito", FlessioneLBL.Text)
            End If
            ' Shear check, printed under the same visibility rule as the flexure check.
            If TaglioLBL.Visible Then
                Sezione("Verifica a taglio")
                Voce("Vsd", PTVsd_Global.ToString("N1"), "kN")
                Voce("Vrd", PTVrd_Global.ToString("N1"), "kN")
                Voce("Esito", TaglioLBL.Text)
            End If
            ' Confinement check, printed under the same rule; it compares axial force Nsd with
            ' Nrd.
            If ConfinLBL.Visible Then
                Sezione("Verifica di confinamento")
                Voce("Nsd", PCNsd_Global.ToString("N1"), "kN")
                Voce("Nrd", PCNrd_Global.ToString("N1"), "kN")
                Voce("Esito", ConfinLBL.Text)
            End If
            ' Shown only if every preceding entry was written without an exception.
            ScritturaRelazione.Mostra()
        Catch ex As Exception
            ScritturaRelazione.Errore(ex)
        End Try
    End Sub

End Class
