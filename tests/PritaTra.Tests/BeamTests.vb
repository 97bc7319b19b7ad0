''' <summary>The beam screen (RinforzoTrave): loads, materials, FRP pickers, the three checks, files.</summary>
Public Class BeamTests

    ''' <summary>
    ''' Runs the body on the UI thread through Ui.Run against the default RinforzoTrave instance.
    ''' The Finally closes the form even when an assertion throws, so the next test does not find it
    ''' still open.
    ''' </summary>
    Private Shared Sub WithBeam(body As Action(Of RinforzoTrave))
        Ui.Run(Sub()
                   Dim beam = My.Forms.RinforzoTrave
                   beam.Show()
                   ' Messages are cleared only after Show, so anything the form reports while
                   ' loading is not counted by the body's assertions on Ui.Messages.
                   Ui.Messages.Clear()
                   Try
                       body(beam)
                   Finally
                       beam.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>Types into a box and moves the focus on, as a user does, so Validated runs.</summary>
    Private Shared Sub Digita(box As Control, testo As String, prossimo As Control)
        ' Focus must be on the box first: WinForms raises validation only when focus leaves a
        ' control that held it, so setting Text on an unfocused box and moving on would skip the
        ' Validated handlers.
        box.Focus()
        box.Text = testo
        prossimo.Focus()
    End Sub

    ''' <summary>
    ''' Follows the path a user takes from MainForm into the beam screen: materials, automatic
    ''' loads, section globals, then both FRP pickers. It ends by checking that closing the beam
    ''' brings MainForm back.
    ''' </summary>
    <Fact>
    Public Sub OpensFromMainFormDerivesLoadsAndMaterialsAndTakesBothFrps()
        Ui.Run(Sub()
                   Dim main = My.Forms.MainForm
                   main.Show()
                   ' The click is expected to hide MainForm and open the beam with its flexure
                   ' modify button still hidden.
                   main.TraveBT.PerformClick()
                   Dim beam = My.Forms.RinforzoTrave
                   Try
                       Assert.False(main.Visible)
                       Assert.False(beam.ModRinfFlessione.Visible)
                       ' The three restraints are compared in order, and later tests select them
                       ' by this exact text.
                       Assert.Equal({"Appoggio-appoggio", "Incastro-incastro", "Incastro-appoggio"}, beam.VincoliCB.Items.Cast(Of String)())
                       ' These strengths are set without Digita and the derived boxes are read
                       ' right after, so the derivation follows Text changes rather than leaving a
                       ' box.
                       beam.LvLConCB.SelectedItem = "LC3"
                       beam.fcmTB.Text = "30"
                       beam.fymTB.Text = "450"
                       ' FC 1,0: fctm = 0,3 · 30^(2/3) = 2,90, fcd = 30, fyd = 450; LC2 then divides by 1,2.
                       Assert.Equal({"1,00", "2,90", "30,00", "450,00"}, {beam.FattConfTB.Text, beam.ftmTB.Text, beam.fcdTB.Text, beam.fydTB.Text})
                       ' Changing only the knowledge level recomputes from the 30 and 450 already
                       ' typed: 30/1,2 = 25 and 450/1,2 = 375.
                       beam.LvLConCB.SelectedItem = "LC2"
                       Assert.Equal({"25,00", "375,00"}, {beam.fcdTB.Text, beam.fydTB.Text})

                       ' 1,3 · 3 + 1,5 · 2 + 1,5 · 2 = 9,90 kN/m², over 4 m: 39,60 kN/m.
                       Digita(beam.Gk1TB, "3", beam.Gk2TB)
                       ' Each load leaves toward the next box, so its Validated handler updates
                       ' the automatic QSLU and QTRSLU values before the assertion.
                       Digita(beam.Gk2TB, "2", beam.QkTB)
                       Digita(beam.QkTB, "2", beam.AreaInfluenzaTB)
                       Digita(beam.AreaInfluenzaTB, "4", beam.BaseTB)
                       Assert.Equal({"9,90", "39,60"}, {beam.QSLUTB.Text, beam.QTRSLUTB.Text})
                       ' Typed with a dot, this is asserted below as 30,5 in Tbase_Global, not
                       ' 305.
                       Digita(beam.BaseTB, "30.5", beam.AltezzaTB)
                       Digita(beam.AltezzaTB, "50", beam.fcmTB)
                       Digita(beam.fcmTB, "25", beam.EsTB)
                       ' Double arrays compare exactly. Tfctm_Global must therefore hold the
                       ' two-decimal 2,56 (0,3 · 25^(2/3) = 2,565), while Tfcd_Global keeps the
                       ' unrounded 25/1,2 of LC2.
                       Assert.Equal({30.5, 50, 25, 2.56, 25 / 1.2}, {Tbase_Global, Th_Global, Tfcm_Global, Tfctm_Global, Tfcd_Global})

                       ' Ticking the box is what opens RinforzoFlessione. No button is clicked.
                       beam.SelRinfFlessione.Checked = True
                       Dim flex = My.Forms.RinforzoFlessione
                       Assert.True(flex.Visible)
                       flex.ProdCB.SelectedItem = "Tessuto unidirezionale carbonio alta resistenza 300 g/m2"
                       flex.bfTB.Text = "150"
                       ' The beam's base reaches kb: √((2 − 150/305)/(1 + 150/305)) = 1,0055.
                       Assert.Equal(1.0055, TFkb_Global, 4)
                       ' Saving the picker is expected to show the modify button and enable both
                       ' bending checks, and to copy width and thickness back as text, "150" and
                       ' "0,166".
                       flex.SaveFlessBT.PerformClick()
                       Assert.True(beam.ModRinfFlessione.Visible And beam.FlessioneBT.Enabled And beam.VerMNEG.Enabled)
                       Assert.Equal({"150", "0,166"}, {beam.bfFTB.Text, beam.tfFTB.Text})

                       ' No disposition is picked in the shear picker, so the U wrap asserted
                       ' through TTadU_Global comes from the picker's starting state.
                       beam.SelRinfTaglio.Checked = True
                       Dim shear = My.Forms.RinforzoTaglio
                       Assert.True(shear.Visible)
                       ' U wrap, continuous: the pitch follows the width.
                       shear.bfTB.Text = "100"
                       shear.betaTB.Text = "90"
                       shear.hwTBB.Text = "450"
                       ' After saving, the four shear globals hold the typed width, height and
                       ' angle, with the pitch equal to the 100 mm width.
                       shear.SaveVBT.PerformClick()
                       Assert.True(beam.ModRinfTaglio.Visible And beam.TaglioBT.Enabled)
                       Assert.Equal({100.0, 100, 450, 90}, {TTbf_Global, TTpf_Global, TThw_Global, TTbeta_Global})
                       Assert.True(TTadU_Global)
                   Finally
                       ' Closed inside Finally so a failed assertion still closes it; the two
                       ' checks after it need the close to have happened.
                       beam.Close()
                   End Try
                   Assert.True(main.Visible)
                   ' After the close, the oRinforzoTrave flag must read False.
                   Assert.False(oRinforzoTrave)
               End Sub)
    End Sub

    ''' <summary>
    ''' Loads the two menu examples and runs all three checks on each. Example 1 passes all three
    ''' and fills the details forms; example 2 fails hogging and shear.
    ''' </summary>
    <Fact>
    Public Sub ExamplesLoadAndTheirThreeChecksGiveTheirVerdicts()
        WithBeam(Sub(beam)
                     beam.TraveN1ToolStripMenuItem.PerformClick()
                     ' Loading an example must raise no message, so every box it fills parses.
                     Assert.Empty(Ui.Messages)
                     beam.FlessioneBT.PerformClick()
                     beam.VerMNEG.PerformClick()
                     beam.TaglioBT.PerformClick()
                     ' 9,90 kN/m² × 4 m = 39,6 kN/m on 5 m, fixed at both ends: Msd = qL²/24 = 41,25,
                     ' support MsdN = qL²/12 = 82,5 kN·m, Vsd = qL/2 = 99 kN.
                     Assert.Equal({41.25, 82.5, 99}, {TFMsd_Global, TFMsdN_Global, TTVsd_Global})
                     ' LC2: fcd = 25/1,2 = 20,83, fyd = 450/1,2 = 375. FRP 200 × 0,166 = 33,2 mm² at
                     ' εfd = ffdd,2/Ef, ffdd,2 = 1,25/1,1 · √(230000/0,166 · 2 · 1 · 0,1/1,2 · √(25 · 2,56))
                     ' = 1544,5 MPa: Ff = 51,28 kN. Sagging, FRP side: 0,8 · x · 300 · 20,83 + 603 · σs2 =
                     ' 804 · 375 + 51280 with σs2 = 210000 · 0,006715 · (x − 40)/(500 − x) gives x = 62,0,
                     ' σs2 = 70,9; Mrd = 310050 · (460 − 24,8) + 603 · 70,9 · 420 + 51280/1,1 · 40
                     ' = 134,9 + 18,0 + 1,9 = 154,7 kN·m (the concrete side gives 155,0).
                     Assert.InRange(TFMrd_Global, 154.5, 155.0)
                     ' Hogging, 603 in tension, 804 in compression: the concrete side governs with
                     ' 5000 · x + 804 · σs2 = 603 · 375 + 51280, σs2 = 210000 · 0,0035 · (x − 40)/x: x = 44,2,
                     ' σs2 = 70,1; Mrd = 221070 · (460 − 17,7) + 804 · 70,1 · 420 + 51280/1,1 · 40
                     ' = 97,8 + 23,7 + 1,9 = 123,3 kN·m (the FRP side gives 123,4).
                     Assert.InRange(TFMrdN_Global, 123.1, 123.5)
                     ' VRd,s = 0,9 · 460 · 100,5/200 · 375 = 78,0 kN; U wrap 100 every 200 mm, kb = 1,118,
                     ' ΓFd = 1,118 · 0,037/1,2 · 8 = 0,2758, ffdd = √(2 · 230000 · 0,2758/0,166)/1,2 = 728,5,
                     ' led = 200, ffed = 728,5 · (1 − 200/(3 · 414)) = 611,2, VRd,f = 0,9 · 460 · 611,2 · 2
                     ' · 0,166 · 100/200 / 1,2 = 35,0 kN: VRd = 113,0 kN.
                     Assert.Equal(113.0, TTVrd_Global, 1)
                     ' The same passing text is expected on all three verdict labels.
                     For Each esito In {beam.FlessioneLBL, beam.MNegLBL, beam.TaglioLBL}
                         Assert.Equal("VERIFICA SODDISFATTA", esito.Text)
                     Next
                     ' With three passing verdicts the report button is expected enabled.
                     Assert.True(beam.RelazioneBT.Enabled)
                     beam.DetailsFlessione.PerformClick()
                     beam.DetailsMNEG.PerformClick()
                     beam.DetailsTaglioBT.PerformClick()
                     ' Details forms show one decimal, so 41,25 reads "41,3". Hogging values are
                     ' shown negative.
                     Assert.Equal({"41,3", "154,7"}, {My.Forms.DettagliFlessioneTrave.MsdTB.Text, My.Forms.DettagliFlessioneTrave.MrdTB.Text})
                     Assert.Equal({"-82,5", "-123,3"}, {My.Forms.DettagliMNEGTrave.MsdTB.Text, My.Forms.DettagliMNEGTrave.MrdTB.Text})
                     Assert.Equal({"99,0", "113,0"}, {My.Forms.DettagliTaglioTrave.VsdTB.Text, My.Forms.DettagliTaglioTrave.VrdTB.Text})
                     ' WithBeam closes only the beam, so the three details forms are closed here.
                     My.Forms.DettagliFlessioneTrave.Close()
                     My.Forms.DettagliMNEGTrave.Close()
                     My.Forms.DettagliTaglioTrave.Close()

                     ' Example 2 is loaded straight over example 1, without Nuovo, so the loader
                     ' must overwrite every value the checks read.
                     beam.TraveN2ToolStripMenuItem.PerformClick()
                     beam.FlessioneBT.PerformClick()
                     beam.VerMNEG.PerformClick()
                     beam.TaglioBT.PerformClick()
                     ' 15,5 kN/m² × 5 m = 77,5 kN/m on 6 m, fixed-pinned: Msd = 9qL²/128 = 196,17,
                     ' MsdN = qL²/8 = 348,75, Vsd = 5qL/8 = 290,63.
                     Assert.Equal({196.171875, 348.75, 290.625}, {TFMsd_Global, TFMsdN_Global, TTVsd_Global})
                     ' LC1: fcd = 28/1,35 = 20,74, fyd = 333,3. Laminate 100 × 1,4 = 140 mm²,
                     ' ffdd,2 = 1,1364 · √(165000/1,4 · 2 · 1,118 · 0,1/1,35 · √(28 · 2,77)) = 471,2 MPa:
                     ' Ff = 66,0 kN. Sagging: T ≈ 1257 · 333,3 + 66,0 = 485 kN, x ≈ 87, lever ≈ 0,52 m:
                     ' Mrd = 256,8 > 196,2. Hogging: T ≈ 942 · 333,3 + 66,0 = 380 kN, x ≈ 68:
                     ' Mrd = 204,3 < 348,75.
                     Assert.InRange(TFMrd_Global, 255.0, 258.0)
                     ' Hogging capacity about 204 is below the 348,75 demand, which gives the
                     ' failing hogging label below.
                     Assert.InRange(TFMrdN_Global, 203.0, 206.0)
                     ' VRd,s = 0,9 · 560 · 100,5/150 · 333,3 = 112,6 kN. Full continuous wrap (kb = 1,
                     ' ΓFd = 0,037/1,35 · √(28 · 2,77) = 0,2414, ffdd = 681,5), z = 0,9 · 560 = 504,
                     ' ffd = 0,95 · 4800/1,1 = 4145,5, φR = 0,2: ffed = 681,5 · (1 − 200/3024) + 0,5 ·
                     ' (829,1 − 681,5) · (1 − 200/504) = 681,0; VRd,f = 0,9 · 560 · 681,0 · 2 · 0,166/1,2
                     ' = 94,95 kN: VRd = 207,5 < 290,6.
                     Assert.Equal(207.5, TTVrd_Global, 1)
                     ' The three labels must each reflect their own check: sagging passes, hogging
                     ' and shear fail.
                     Assert.Equal({"VERIFICA SODDISFATTA", "VERIFICA NON SODDISFATTA", "VERIFICA NON SODDISFATTA"}, {beam.FlessioneLBL.Text, beam.MNegLBL.Text, beam.TaglioLBL.Text})
                 End Sub)
    End Sub

    ''' <summary>
    ''' Removes the bottom steel from example 1, leaving no compression steel in the hogging
    ''' section.
    ''' </summary>
    <Fact>
    Public Sub HoggingCapacityWithoutBottomSteel()
        WithBeam(Sub(beam)
                     beam.TraveN1ToolStripMenuItem.PerformClick()
                     ' Entered through Digita, so the zero reaches the steel global before the
                     ' check runs.
                     Digita(beam.AreaArmInfTB, "0", beam.fcmTB)
                     beam.VerMNEG.PerformClick()
                     ' Only 603 mm² on top and the FRP (33,2 mm² at 1544,5 MPa) pull, both sides alike:
                     ' T = 603 · 375 + 51278 = 277403 N, x = T/(0,8 · 300 · 20,833) = 55,48 mm,
                     ' MrdN = (277403 · (460 − 0,4 · 55,48) + 51278/1,1 · 40)/1e6 = 121,45 + 1,86 = 123,31.
                     Assert.Equal(123.31, TFMrdN_Global, 2)
                     Assert.Equal("VERIFICA SODDISFATTA", beam.MNegLBL.Text)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Shows that the shear and hogging demands follow the restraint selected, with the rest of
    ''' example 1 unchanged.
    ''' </summary>
    <Fact>
    Public Sub ChecksTakeTheirDemandFromTheRestraint()
        WithBeam(Sub(beam)
                     beam.TraveN1ToolStripMenuItem.PerformClick()
                     ' Example 1 is fixed at both ends, so this selection switches it to
                     ' pinned-pinned.
                     beam.VincoliCB.SelectedItem = "Appoggio-appoggio"
                     beam.TaglioBT.PerformClick()
                     beam.VerMNEG.PerformClick()
                     ' Pinned: V = 39,6 · 5/2 = 99 kN ≤ 113,0; no support moment.
                     Assert.Equal({99.0, 0}, {TTVsd_Global, TFMsdN_Global})
                     Assert.Equal("VERIFICA SODDISFATTA", beam.TaglioLBL.Text)
                     ' A new restraint hides the old verdicts.
                     beam.VincoliCB.SelectedItem = "Incastro-appoggio"
                     ' Either old verdict staying visible would fail the Or.
                     Assert.False(beam.TaglioLBL.Visible Or beam.MNegLBL.Visible)
                     beam.TaglioBT.PerformClick()
                     ' Fixed end: V = 5 · 39,6 · 5/8 = 123,75 kN > 113,0.
                     Assert.Equal(123.75, TTVsd_Global)
                     ' The capacity stays 113,0, so only the larger fixed-pinned demand turns the
                     ' verdict.
                     Assert.Equal("VERIFICA NON SODDISFATTA", beam.TaglioLBL.Text)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Checks that a blank field stops a check, and that an empty section stops the FRP pickers.
    ''' </summary>
    <Fact>
    Public Sub EmptyFieldsStopTheChecksAndThePickers()
        WithBeam(Sub(beam)
                     beam.TraveN1ToolStripMenuItem.PerformClick()
                     ' Blanked directly, without Digita, so the check must find the empty box on
                     ' its own.
                     beam.CopriferroTB.Text = ""
                     beam.TaglioBT.PerformClick()
                     Assert.Equal({"Compilare i campi vuoti."}, Ui.Messages)
                     ' Focus is expected to move to the blank box the message refers to.
                     Assert.True(beam.CopriferroTB.Focused)
                     Assert.False(beam.TaglioLBL.Visible)

                     ' Nuovo clears the boxes and the FRP: no picker without the section.
                     beam.NuovoToolStripMenuItem.PerformClick()
                     ' Both the flexure button and the shear modify button must be off after
                     ' Nuovo.
                     Assert.False(beam.FlessioneBT.Enabled Or beam.ModRinfTaglio.Visible)
                     ' The refusal unticks the box again and leaves the picker unopened.
                     beam.SelRinfFlessione.Checked = True
                     Assert.Equal("E' necessario inserire prima le caratteristiche geometriche e meccaniche della trave.", Ui.Messages.Last())
                     Assert.False(beam.SelRinfFlessione.Checked)
                     Assert.False(My.Forms.RinforzoFlessione.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpenRestoresTheValues()
        ' A GUID name in the temp folder keeps the file apart from the examples. It is removed
        ' after WithBeam returns.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".velvodor")
        WithBeam(Sub(beam)
                     beam.TraveN2ToolStripMenuItem.PerformClick()
                     ' Ui.FileName is set again before every save or open click; in the column
                     ' tests an Apri without it leaves the screen unchanged.
                     Ui.FileName = file
                     beam.SalvaConNomeToolStripMenuItem.PerformClick()
                     ' The saved file has the example's own layout, line by line.
                     Dim esempio = IO.Path.Combine(My.Application.Info.DirectoryPath, "bin", "examples", "Trave_2.velvodor")
                     ' Equality is checked line by line, so order and number formatting must match
                     ' the example.
                     Assert.Equal(IO.File.ReadAllLines(esempio), IO.File.ReadAllLines(file))

                     beam.NuovoToolStripMenuItem.PerformClick()
                     ' Nuovo must clear the FRP width and the shear product label as well as the
                     ' beam's own boxes.
                     Assert.Equal({"", "", ""}, {beam.LtraveTB.Text, beam.bfFTB.Text, beam.ProdVLBL.Text})
                     Ui.FileName = file
                     beam.ApriToolStripMenuItem.PerformClick()
                     ' Reopening restores the shear picker's disposition "In avvolgimento", which
                     ' leaves TTadU_Global False.
                     Assert.Equal({"LC1", "Incastro-appoggio", "600", "1257", "100", "In avvolgimento"}, {beam.LvLConCB.SelectedItem, beam.VincoliCB.SelectedItem, beam.LtraveTB.Text, beam.AreaArmInfTB.Text, beam.bfFTB.Text, My.Forms.RinforzoTaglio.DisposCB.SelectedItem})
                     Assert.Equal("Lamina pultrusa carbonio 100x1,4 mm", beam.ProdFLBL.Text)
                     ' Exact comparison of the restored globals, including the 1,35 confidence
                     ' factor of LC1.
                     Assert.Equal({600.0, 1257, 1.35, 1.4, 100}, {Tl_Global, TAs1_Global, TFC_Global, TFtf_Global, TTbf_Global})
                     Assert.False(TTadU_Global)
                     ' A shear check on the reopened values must give the 207,5 of example 2.
                     beam.TaglioBT.PerformClick()
                     Assert.Equal(207.5, TTVrd_Global, 1)

                     ' Loads typed by hand come back after a new start, which ticks both Auto boxes.
                     beam.AutoQSLU.Checked = False
                     beam.AutoQTRSLU.Checked = False
                     Digita(beam.QSLUTB, "18,3", beam.QTRSLUTB)
                     Digita(beam.QTRSLUTB, "91,5", beam.LtraveTB)
                     IO.File.Delete(file)
                     Ui.FileName = file
                     beam.SalvaConNomeToolStripMenuItem.PerformClick()
                     ' The boxes are ticked again before Apri, so the typed 18,3 and 91,5 must
                     ' come from the file.
                     beam.AutoQSLU.Checked = True
                     beam.AutoQTRSLU.Checked = True
                     Ui.FileName = file
                     beam.ApriToolStripMenuItem.PerformClick()
                     Assert.Equal({"18,3", "91,5"}, {beam.QSLUTB.Text, beam.QTRSLUTB.Text})
                 End Sub)
        ' Deleted outside WithBeam, after the form has closed.
        IO.File.Delete(file)
    End Sub

End Class
