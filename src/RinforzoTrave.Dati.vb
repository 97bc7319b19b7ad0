Imports DevComponents.DotNetBar

Partial Public Class RinforzoTrave
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Sets oRinforzoTrave on opening; RinforzoTrave_Closed clears it. SelRinfFlessione and
    ''' SelRinfTaglio set it again before each picker opens.
    ''' </summary>
    Private Sub RinforzoTrave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        oRinforzoTrave = True

        ' Only one of the slab, beam and column windows is kept open; Close failures are ignored.
        Try
            RinforzoSolaio.Close()
        Catch ex As Exception
        End Try
        Try
            RinforzoPilastro.Close()
        Catch ex As Exception
        End Try

        ' The main window stays hidden while this screen is open. RinforzoTrave_Closed shows it
        ' again.
        MainForm.Hide()

        ' VerMNEG_Click and the checks below test these exact strings.
        VincoliCB.Items.Add("Appoggio-appoggio")
        VincoliCB.Items.Add("Incastro-incastro")
        VincoliCB.Items.Add("Incastro-appoggio")
        ' Selecting the first item fires SelectedIndexChanged. That runs Dati_TextChanged, so the
        ' verdicts are hidden from the start.
        VincoliCB.SelectedItem = VincoliCB.Items.Item(0)

        LvLConCB.Items.Add("LC1")
        LvLConCB.Items.Add("LC2")
        LvLConCB.Items.Add("LC3")
        ' Selecting LC1 runs LvLConCB_SelectedIndexChanged. The fcm and fym boxes are still empty
        ' at this point, so the derived strengths fail to parse and keep their old values.
        LvLConCB.SelectedItem = LvLConCB.Items.Item(0)

        ' Assigns the LC1 factor directly as well, so TFC_Global matches the default item however
        ' the event above behaved.
        TFC_Global = 1.35

        ' Shown by RinforzoFlessione once a flexural FRP is saved.
        ModRinfFlessione.Visible = False
    End Sub

    ''' <summary>
    ''' Clears the flag, brings the main window back, and closes every helper window this screen may
    ''' have opened. Each Close sits in its own Try, so one failure does not stop the others.
    ''' </summary>
    Private Sub RinforzoTrave_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        oRinforzoTrave = False
        Me.Hide()
        MainForm.Show()
        Try
            RinforzoFlessione.Close()
        Catch ex As Exception
        End Try
        Try
            RinforzoTaglio.Close()
        Catch ex As Exception
        End Try
        Try
            CalcolaArmaturaInf.Close()
        Catch ex As Exception
        End Try
        Try
            CalcolaArmaturaSup.Close()
        Catch ex As Exception
        End Try
        Try
            AnalisiCarichi.Close()
        Catch ex As Exception
        End Try
        ' Drops the references held in oDoc and oWord when the window closes.
        oDoc = Nothing
        oWord = Nothing
    End Sub

    ''' <summary>Earlier verdicts no longer match the inputs: hidden, and no report for them.</summary>
    Private Sub NascondiVerifiche()
        FlessioneLBL.Visible = False
        DetailsFlessione.Visible = False
        MNegLBL.Visible = False
        DetailsMNEG.Visible = False
        TaglioLBL.Visible = False
        DetailsTaglioBT.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' Any keystroke in these inputs hides the verdicts. So does a rewrite by a Validated handler,
    ''' for example "." turned into ",". fcm, fym and Es call NascondiVerifiche themselves. QSLUTB
    ''' and AreaInfluenzaTB go through QSLUTB_TextChanged.
    ''' </summary>
    Private Sub Dati_TextChanged(sender As Object, e As EventArgs) Handles Gk1TB.TextChanged, Gk2TB.TextChanged, QkTB.TextChanged,
            QTRSLUTB.TextChanged, LtraveTB.TextChanged, BaseTB.TextChanged, AltezzaTB.TextChanged, CopriferroTB.TextChanged, AreaArmSUPTB.TextChanged,
            AreaArmInfTB.TextChanged, AStaffeTB.TextChanged, alphaTB.TextChanged, SStaffeTB.TextChanged, VincoliCB.SelectedIndexChanged, AutoQTRSLU.CheckedChanged
        NascondiVerifiche()
    End Sub

#Region "Carichi"
    ''' <summary>QSLU = 1,3·Gk1 + 1,5·Gk2 + 1,5·Qk while Auto is checked, as on the floor screen.</summary>
    Private Sub Carichi_Validating(sender As Object, e As EventArgs) Handles Gk1TB.Validating, Gk2TB.Validating, QkTB.Validating
        ' If the Auto box is unchecked or any of the three boxes is empty, QSLU is left as it is.
        ' A non-numeric value is caught silently and also leaves the old QSLU.
        Try
            If AutoQSLU.Checked = True And Gk1TB.Text <> "" And Gk2TB.Text <> "" And QkTB.Text <> "" Then
                Gk1TB.Text = Replace(Gk1TB.Text, ".", ",")
                Gk2TB.Text = Replace(Gk2TB.Text, ".", ",")
                QkTB.Text = Replace(QkTB.Text, ".", ",")
                ' Example: Gk1 = 4, Gk2 = 2, Qk = 2 gives 5,2 + 3 + 3 = 11,2, shown as "11,20".
                ' Setting QSLUTB.Text fires QSLUTB_TextChanged, which can then update the beam
                ' load.
                QSLUTB.Text = ((Convert.ToDouble(Gk1TB.Text) * 1.3) + (Convert.ToDouble(Gk2TB.Text) * 1.5) + (Convert.ToDouble(QkTB.Text) * 1.5)).ToString("N2")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box locks QSLU and computes it at once from the current loads. Unchecking
    ''' empties the box so the user can type a value.
    ''' </summary>
    Private Sub AutoQSLU_CheckedChanged(sender As Object, e As EventArgs) Handles AutoQSLU.CheckedChanged
        If AutoQSLU.Checked = True Then
            QSLUTB.Enabled = False
            ' Carichi_Validating does not use sender or e, so passing the CheckedChanged arguments
            ' is harmless.
            Carichi_Validating(sender, e)
        Else
            QSLUTB.Text = ""
            QSLUTB.Enabled = True
        End If
        NascondiVerifiche()
    End Sub

    ''' <summary>
    ''' The beam's line load follows QSLU and the width of influence while its Auto is checked
    ''' (the box is then disabled), by the same rule as AutoQTRSLU_CheckedChanged.
    ''' </summary>
    Private Sub QSLUTB_TextChanged(sender As Object, e As EventArgs) Handles QSLUTB.TextChanged, AreaInfluenzaTB.TextChanged
        ' Reruns the Auto handler so the line load follows the new QSLU or width. When Auto is
        ' off, the typed beam load is left alone.
        If AutoQTRSLU.Checked = True Then
            AutoQTRSLU_CheckedChanged(sender, e)
        End If
        NascondiVerifiche()
    End Sub

    Private Sub QSLUTB_Validated(sender As Object, e As EventArgs) Handles QSLUTB.Validated
        ' The rewrite fires QSLUTB_TextChanged again. If the beam load is automatic, it is
        ' recomputed from the normalised text.
        QSLUTB.Text = Replace(QSLUTB.Text, ".", ",")
    End Sub

    Private Sub AnalisiDeiCarichiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnalisiDeiCarichiToolStripMenuItem.Click
        AnalisiCarichi.Show()
    End Sub
#End Region

#Region "Geometria e materiali"
    Private Sub LtraveTB_Validated(sender As Object, e As EventArgs) Handles LtraveTB.Validated
        ' The pattern shared by the Validated handlers works like this. If parsing fails,
        ' including on empty text, the box is cleared and the global keeps its previous value. The
        ' clear fires TextChanged, which hides the verdicts.
        Try
            LtraveTB.Text = Replace(LtraveTB.Text, ".", ",")
            Tl_Global = Convert.ToDouble(LtraveTB.Text)
        Catch ex As Exception
            LtraveTB.Text = ""
        End Try
    End Sub

    Private Sub BaseTB_Validated(sender As Object, e As EventArgs) Handles BaseTB.Validated
        Try
            BaseTB.Text = Replace(BaseTB.Text, ".", ",")
            Tbase_Global = Convert.ToDouble(BaseTB.Text)
            ' kb depends on the width of the FRP over the base.
            AggiornaAncoraggi()
        Catch ex As Exception
            BaseTB.Text = ""
        End Try
    End Sub

    Private Sub AltezzaTB_Validated(sender As Object, e As EventArgs) Handles AltezzaTB.Validated
        Try
            AltezzaTB.Text = Replace(AltezzaTB.Text, ".", ",")
            Th_Global = Convert.ToDouble(AltezzaTB.Text)
        Catch ex As Exception
            AltezzaTB.Text = ""
        End Try
    End Sub

    Private Sub CopriferroTB_Validated(sender As Object, e As EventArgs) Handles CopriferroTB.Validated
        Try
            CopriferroTB.Text = Replace(CopriferroTB.Text, ".", ",")
            Tcop_Global = Convert.ToDouble(CopriferroTB.Text)
        Catch ex As Exception
            CopriferroTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' The pickers' anchorage lengths depend on the base, FC, fcm and fctm, so they are worked out
    ''' again, once those globals hold the new values, for each FRP already chosen.
    ''' </summary>
    Private Sub AggiornaAncoraggi()
        ' A visible modify button marks a flexural FRP as already saved. Only then is its
        ' anchorage length recomputed.
        If ModRinfFlessione.Visible = True Then
            RinforzoFlessione.CalcoloLunghezzaOttimale()
        End If
        If ModRinfTaglio.Visible = True Then
            RinforzoTaglio.CalcoloLunghezzaOttimale()
        End If
    End Sub

    ''' <summary>Confidence factor per knowledge level: LC1 1,35, LC2 1,2, LC3 1,0.</summary>
    Private Sub LvLConCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LvLConCB.SelectedIndexChanged
        ' SelectedItem is compared as text with the three items added at load. No other item can
        ' be chosen, so TFC_Global is always set.
        If LvLConCB.SelectedItem = "LC1" Then
            TFC_Global = 1.35
        ElseIf LvLConCB.SelectedItem = "LC2" Then
            TFC_Global = 1.2
        ElseIf LvLConCB.SelectedItem = "LC3" Then
            TFC_Global = 1.0
        End If
        ' For example, LC2 shows "1,20".
        FattConfTB.Text = TFC_Global.ToString("N2")
        ' fcd and fyd are the mean strengths divided by the factor.
        fcmTB_TextChanged(sender, e)
        fymTB_TextChanged(sender, e)
        AggiornaAncoraggi()
    End Sub

    Private Sub fcmTB_TextChanged(sender As Object, e As EventArgs) Handles fcmTB.TextChanged
        Try
            ' Assigning Text moves the caret to the start, so its position is saved and restored.
            ' A comma replaces a dot one for one, so the saved index stays valid. The second
            ' TextChanged this raises finds no dots, so the recursion ends.
            Dim pos As Integer = fcmTB.SelectionStart
            fcmTB.Text = Replace(fcmTB.Text, ".", ",")
            fcmTB.SelectionStart = pos
            ' A partial entry such as "" or "-" throws here. fctm, Ec and fcd then keep their last
            ' values, but the verdicts are still hidden below.
            Dim fcm As Double = Convert.ToDouble(fcmTB.Text)
            ' fctm = 0,3·fcm^(2/3) and Ecm = 22000·((fcm + 8)/10)^0,3 (NTC 2008 §11.2.10.2,
            ' §11.2.10.3); fcm = 30 gives 2,90 and 32837.
            ftmTB.Text = (0.3 * fcm ^ (2 / 3)).ToString("N2")
            ' TEc_Global keeps full precision; only the box is rounded to whole numbers.
            TEc_Global = 22000 * ((fcm + 8) / 10) ^ 0.3
            EcmTB.Text = TEc_Global.ToString("N0")
            ' Example: fcm 30 with LC1 gives 30 / 1,35 = 22,22.
            Tfcd_Global = fcm / TFC_Global
            fcdTB.Text = Tfcd_Global.ToString("N2")
        Catch ex As Exception
        End Try
        NascondiVerifiche()
    End Sub

    ''' <summary>
    ''' Tfcm_Global and Tfctm_Global change only when focus leaves the box, not on each keystroke
    ''' like fcd and Ec. The anchorage update runs after both are stored.
    ''' </summary>
    Private Sub fcmTB_Validated(sender As Object, e As EventArgs) Handles fcmTB.Validated
        Try
            Tfcm_Global = Convert.ToDouble(fcmTB.Text)
            ' Read back from the two-decimal box, as the floor and the column do.
            Tfctm_Global = Convert.ToDouble(ftmTB.Text)
            AggiornaAncoraggi()
        Catch ex As Exception
            fcmTB.Text = ""
        End Try
    End Sub

    Private Sub fymTB_TextChanged(sender As Object, e As EventArgs) Handles fymTB.TextChanged
        Try
            Dim pos As Integer = fymTB.SelectionStart
            fymTB.Text = Replace(fymTB.Text, ".", ",")
            fymTB.SelectionStart = pos
            ' Example: fym 450 with LC1 gives 450 / 1,35 = 333,33.
            Tfyd_Global = Convert.ToDouble(fymTB.Text) / TFC_Global
            fydTB.Text = Tfyd_Global.ToString("N2")
        Catch ex As Exception
        End Try
        NascondiVerifiche()
    End Sub

    Private Sub EsTB_TextChanged(sender As Object, e As EventArgs) Handles EsTB.TextChanged
        Try
            Dim pos As Integer = EsTB.SelectionStart
            EsTB.Text = Replace(EsTB.Text, ".", ",")
            EsTB.SelectionStart = pos
            ' Unlike the Validated fields, TEs_Global follows every keystroke that parses. Text
            ' that does not parse leaves the last value.
            TEs_Global = Convert.ToDouble(EsTB.Text)
        Catch ex As Exception
        End Try
        NascondiVerifiche()
    End Sub

    Private Sub AreaArmSUPTB_Validated(sender As Object, e As EventArgs) Handles AreaArmSUPTB.Validated
        Try
            AreaArmSUPTB.Text = Replace(AreaArmSUPTB.Text, ".", ",")
            ' The upper-bar box feeds TAs2_Global; the lower one, below, feeds TAs1_Global.
            TAs2_Global = Convert.ToDouble(AreaArmSUPTB.Text)
        Catch ex As Exception
            AreaArmSUPTB.Text = ""
        End Try
    End Sub

    Private Sub AreaArmInfTB_Validated(sender As Object, e As EventArgs) Handles AreaArmInfTB.Validated
        Try
            AreaArmInfTB.Text = Replace(AreaArmInfTB.Text, ".", ",")
            TAs1_Global = Convert.ToDouble(AreaArmInfTB.Text)
        Catch ex As Exception
            AreaArmInfTB.Text = ""
        End Try
    End Sub

    Private Sub AStaffeTB_Validated(sender As Object, e As EventArgs) Handles AStaffeTB.Validated
        Try
            AStaffeTB.Text = Replace(AStaffeTB.Text, ".", ",")
            TTAs_Global = Convert.ToDouble(AStaffeTB.Text)
        Catch ex As Exception
            AStaffeTB.Text = ""
        End Try
    End Sub

    Private Sub alphaTB_Validated(sender As Object, e As EventArgs) Handles alphaTB.Validated
        Try
            alphaTB.Text = Replace(alphaTB.Text, ".", ",")
            TTalpha_Global = Convert.ToDouble(alphaTB.Text)
        Catch ex As Exception
            alphaTB.Text = ""
        End Try
    End Sub

    Private Sub SStaffeTB_Validated(sender As Object, e As EventArgs) Handles SStaffeTB.Validated
        Try
            SStaffeTB.Text = Replace(SStaffeTB.Text, ".", ",")
            TTs_Global = Convert.ToDouble(SStaffeTB.Text)
        Catch ex As Exception
            SStaffeTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Clicking either reinforcement box opens its bar calculator. RinforzoTrave_Closed closes both
    ''' calculators.
    ''' </summary>
    Private Sub AreaArmSUPTB_Click(sender As Object, e As EventArgs) Handles AreaArmSUPTB.Click
        CalcolaArmaturaSup.Show()
    End Sub

    Private Sub AreaArmInfTB_Click(sender As Object, e As EventArgs) Handles AreaArmInfTB.Click
        CalcolaArmaturaInf.Show()
    End Sub
#End Region

#Region "Selezione rinforzo"
    ''' <summary>Geometry and concrete are needed before a picker opens (kb, ΓFd, hw ≤ h).</summary>
    Private Function DatiSezione() As Boolean
        ' Only non-empty text is tested. The Validated handlers clear boxes that fail to parse, so
        ' once focus has left them a non-empty box holds a number. Copriferro is not required
        ' here.
        Return BaseTB.Text <> "" And AltezzaTB.Text <> "" And fcmTB.Text <> ""
    End Function

    Private Sub SelRinfFlessione_CheckedChanged(sender As Object, e As EventArgs) Handles SelRinfFlessione.CheckedChanged
        ' The modify button is only enabled here. RinforzoFlessione makes it visible once an FRP
        ' is saved.
        If SelRinfFlessione.Checked = True Then
            If DatiSezione() Then
                oRinforzoTrave = True
                ModRinfFlessione.Enabled = True
                RinforzoFlessione.Show()
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche della trave.", "ATTENZIONE")
                ' Unchecking runs the Else branch below.
                SelRinfFlessione.Checked = False
            End If
        Else
            ' Unchecking discards the flexural choice: the modify button, both flexural check
            ' buttons and their verdicts are hidden or disabled. Because the report tests these
            ' Visible flags, it then leaves out the flexural FRP and its verdicts.
            SelRinfFlessione.Location = New Point(87, 17)
            ModRinfFlessione.Visible = False
            FlessioneBT.Enabled = False
            VerMNEG.Enabled = False
            FlessioneLBL.Visible = False
            DetailsFlessione.Visible = False
            MNegLBL.Visible = False
            DetailsMNEG.Visible = False
        End If
    End Sub

    Private Sub SelRinfTaglio_CheckedChanged(sender As Object, e As EventArgs) Handles SelRinfTaglio.CheckedChanged
        If SelRinfTaglio.Checked = True Then
            If DatiSezione() Then
                oRinforzoTrave = True
                ModRinfTaglio.Enabled = True
                RinforzoTaglio.Show()
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche della trave.", "ATTENZIONE")
                ' Unchecking re-enters this handler and runs the Else branch.
                SelRinfTaglio.Checked = False
            End If
        Else
            ' Only the shear FRP and its verdict are reset; flexural results are left as they are.
            SelRinfTaglio.Location = New Point(87, 55)
            ModRinfTaglio.Visible = False
            TaglioBT.Enabled = False
            TaglioLBL.Visible = False
            DetailsTaglioBT.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reopens the picker to change a saved FRP. It applies the same data check but leaves the
    ''' checkbox untouched.
    ''' </summary>
    Private Sub ModRinfFlessione_Click(sender As Object, e As EventArgs) Handles ModRinfFlessione.Click
        If DatiSezione() Then
            RinforzoFlessione.Show()
        Else
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Inserire dimensioni della sezione e caratteristiche meccaniche del CLS.", "ATTENZIONE")
        End If
    End Sub

    Private Sub ModRinfTaglio_Click(sender As Object, e As EventArgs) Handles ModRinfTaglio.Click
        If DatiSezione() Then
            RinforzoTaglio.Show()
        Else
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Inserire dimensioni della sezione e caratteristiche meccaniche del CLS.", "ATTENZIONE")
        End If
    End Sub
#End Region

    Private Sub DetailsFlessione_Click(sender As Object, e As EventArgs) Handles DetailsFlessione.Click
        DettagliFlessioneTrave.Show()
    End Sub

    Private Sub DetailsTaglioBT_Click(sender As Object, e As EventArgs) Handles DetailsTaglioBT.Click
        DettagliTaglioTrave.Show()
    End Sub

    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiServizioToolStripMenuItem.Click
        ToS.Show()
    End Sub

    Private Sub InformazioniSuPritaTraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuPritaTraToolStripMenuItem.Click
        Info.Show()
    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Ends the whole application, not only this window.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Writes the calculation report: the screen's data in the order it shows them, the chosen FRP
    ''' and each check that has been run, with its verdict.
    ''' </summary>
    Private Sub RelazioneBT_Click(sender As Object, e As EventArgs) Handles RelazioneBT.Click
        ' Sections are written in call order. The FRP sections appear only when their modify
        ' button is visible. The verdict sections appear only when their label is visible, so
        ' verdicts hidden by NascondiVerifiche are never reported. Any exception is passed to
        ' ScritturaRelazione.Errore.
        Try
            ScritturaRelazione.Inizia("Relazione di calcolo - Trave in c.a. rinforzata con FRP")
            Sezione("Analisi dei carichi")
            Voce("Vincoli", VincoliCB.SelectedItem)
            Voce("Gk1", Gk1TB.Text, "kN/m²")
            Voce("Gk2", Gk2TB.Text, "kN/m²")
            Voce("Qk", QkTB.Text, "kN/m²")
            Voce("QSLU", QSLUTB.Text, "kN/m²")
            Voce("Area di influenza", AreaInfluenzaTB.Text, "m")
            Voce("Carico sulla trave QSLU", QTRSLUTB.Text, "kN/m")
            Sezione("Caratteristiche geometriche")
            Voce("Luce trave", LtraveTB.Text, "cm")
            Voce("Base", BaseTB.Text, "cm")
            Voce("Altezza", AltezzaTB.Text, "cm")
            Voce("Copriferro", CopriferroTB.Text, "cm")
            Sezione("Materiali")
            Voce("Livello di conoscenza", LvLConCB.SelectedItem)
            Voce("Fattore di confidenza", FattConfTB.Text)
            Voce("fcm", fcmTB.Text, "MPa")
            Voce("fctm", ftmTB.Text, "MPa")
            Voce("Ec", EcmTB.Text, "MPa")
            Voce("fcd", fcdTB.Text, "MPa")
            Voce("Area armatura superiore", AreaArmSUPTB.Text, "mm²")
            Voce("Area armatura inferiore", AreaArmInfTB.Text, "mm²")
            Voce("Area armatura trasversale", AStaffeTB.Text, "mm²")
            Voce("Inclinazione armatura trasversale", alphaTB.Text, "°")
            Voce("Passo armatura trasversale", SStaffeTB.Text, "cm")
            Voce("fym", fymTB.Text, "MPa")
            Voce("Es", EsTB.Text, "MPa")
            Voce("fyd", fydTB.Text, "MPa")
            If ModRinfFlessione.Visible Then
                Sezione("Rinforzo a flessione")
                Voce("Tipologia", TipologiaFLBL.Text)
                Voce("Materiale", MaterialeFLBL.Text)
                Voce("Prodotto", ProdFLBL.Text)
                ' The FRP properties come from the globals filled by the pickers; only the
                ' geometry fields are read from this screen's boxes.
                Voce("Ef", TFEf_Global, "MPa")
                Voce("ffk", TFffk_Global, "MPa")
                Voce("εfk", TFepsfk_Global, "%")
                Voce("ηa", TFeta_Global)
                Voce("Larghezza bf", bfFTB.Text, "mm")
                Voce("Spessore tf", tfFTB.Text, "mm")
                Voce("Numero strati", nsFTB.Text)
                Voce("Lunghezza di ancoraggio lb", LedFTB.Text, "mm")
            End If
            If ModRinfTaglio.Visible Then
                Sezione("Rinforzo a taglio")
                Voce("Tipologia", TipologiaVLBL.Text)
                Voce("Materiale", MaterialeVLBL.Text)
                Voce("Prodotto", ProdVLBL.Text)
                ' TTadU_Global True is reported as "Ad U", otherwise as "In avvolgimento".
                Voce("Disposizione", If(TTadU_Global, "Ad U", "In avvolgimento"))
                Voce("Ef", TTEf_Global, "MPa")
                Voce("ffk", TTffk_Global, "MPa")
                Voce("ηa", TTeta_Global)
                Voce("Larghezza bf", bfVTB.Text, "mm")
                Voce("Passo pf", TTpf_Global, "mm")
                Voce("Spessore tf", tfVTB.Text, "mm")
                Voce("Numero strati", nsVTB.Text)
                Voce("Inclinazione fibre β", TTbeta_Global, "°")
                Voce("Lunghezza di ancoraggio lb", LedVTB.Text, "mm")
            End If
            If FlessioneLBL.Visible Then
                Sezione("Verifica a flessione, momento positivo")
                ' Moments are rounded to one decimal, so 123,456 prints as "123,5". εfd keeps five
                ' decimals because it is a small strain.
                Voce("Msd", TFMsd_Global.ToString("N1"), "kN·m")
                Voce("Mrd", TFMrd_Global.ToString("N1"), "kN·m")
                Voce("εfd", TFepsfd_Global.ToString("N5"))
                Voce("Esito", FlessioneLBL.Text)
            End If
            If MNegLBL.Visible Then
                Sezione("Verifica a flessione, momento negativo")
                Voce("Msd", TFMsdN_Global.ToString("N1"), "kN·m")
                Voce("Mrd", TFMrdN_Global.ToString("N1"), "kN·m")
                Voce("Esito", MNegLBL.Text)
            End If
            If TaglioLBL.Visible Then
                Sezione("Verifica a taglio")
                Voce("Vsd", TTVsd_Global.ToString("N1"), "kN")
                Voce("Vrd", TTVrd_Global.ToString("N1"), "kN")
                Voce("Esito", TaglioLBL.Text)
            End If
            ' Mostra runs only after every section has been written. An exception part way through
            ' skips it and goes to Errore.
            ScritturaRelazione.Mostra()
        Catch ex As Exception
            ScritturaRelazione.Errore(ex)
        End Try
    End Sub

End Class
