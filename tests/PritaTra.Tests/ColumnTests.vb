''' <summary>The column screen (RinforzoPilastro) and the confinement FRP picker.</summary>
Public Class ColumnTests

    ''' <summary>Opens the column from MainForm, as the program does, and closes what it opened.</summary>
    Private Shared Sub WithColumn(body As Action(Of RinforzoPilastro))
        Ui.Run(Sub()
                   My.Forms.MainForm.Show()
                   My.Forms.MainForm.PilastroBT.PerformClick()
                   Dim column = My.Forms.RinforzoPilastro
                   Ui.Messages.Clear()
                   Try
                       body(column)
                   Finally
                       column.Close()
                       For Each f As Form In {My.Forms.RinforzoConfinamento, My.Forms.DettagliFlessionePilastro, My.Forms.DettagliTaglioPilastro, My.Forms.DettagliConfinamentoPilastro, My.Forms.MainForm}
                           f.Close()
                       Next
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ExamplesLoadAndTheirChecksGiveTheVerdicts()
        WithColumn(Sub(column)
                       ' Start-up: the rectangular boxes only, no stale verdict.
                       Assert.False(My.Forms.MainForm.Visible)
                       Assert.Equal({True, False, False, False}, {column.BaseConfTB.Visible, column.DiamTB.Visible, column.FlessioneLBL.Visible, column.ConfinLBL.Visible})

                       column.PilastroN1ToolStripMenuItem.PerformClick()
                       ' A moment typed with a dot: 120.5 kN·m, not 1205.
                       column.MsdTB.Text = "120.5"
                       column.FlessioneBT.PerformClick()
                       column.TaglioBT.PerformClick()
                       column.VerConfinBT.PerformClick()
                       Assert.Empty(Ui.Messages)
                       ' 30 × 50 cm, c = 4 cm, fcd = 25/1,2 = 20,83, fyd = 450/1,2 = 375, As = As' = 603,2,
                       ' N = 600 kN; FRP 100 × 0,166 mm at εfd = 0,0071 (1633 MPa, 27,1 kN). FRP-side
                       ' equilibrium 5000·x + 603,2·σs'(x) − 603,2·375 − 27108 = 600000 gives x ≈ 128 mm,
                       ' σs' ≈ 353 MPa: Mrd ≈ 5000·128·(460 − 51) + 603,2·353·420 + 27108/1,1·40 ≈ 352 kN·m.
                       Assert.Equal(120.5, PFMsd_Global)
                       Assert.InRange(PFMrd_Global, 350.0, 355.0)
                       ' Shear, d = 460: VRd,s = 0,9·460·100,5/200·375 = 78,0 kN; ΓFd = 1,118·0,037/1,2·8 =
                       ' 0,2758, ffdd = √(2·230000·0,2758/0,166)/1,2 = 728,5; full wrap, φR = 0,2 + 1,6·20/300
                       ' = 0,307, ffd = 0,95·4800/1,1 = 4145: ffed = 728,5·(1 − 200/(6·414)) + ½·(0,307·4145 −
                       ' 728,5)·(1 − 200/414) = 810,1; VRd,f = 0,9·460·810,1·2·0,166·100/200/1,2 = 46,4 kN;
                       ' VRd = 124,4 kN ≥ 110 (VRd,max with αc = 1 + 4/20,83: 771 kN).
                       Assert.Equal(124.41, PTVrd_Global, 2)
                       ' Continuous wrap 300 × 0,166: ρ = 2·0,166·800/150000 = 0,00177, fl = ½·ρ·230000·0,004 =
                       ' 0,8145, k = 1 − (260² + 460²)/(3·260·460) = 0,2219, fleff = 0,1807; fccd = 20,83·(1 +
                       ' 2,6·(0,1807/20,83)^(2/3)) = 23,12; NRd = (23,12·(150000 − 1206,4) + 1206,4·375)/1,1 =
                       ' 3538,6 kN ≥ 600.
                       Assert.Equal(3538.6, PCNrd_Global, 1)
                       Assert.Equal({"VERIFICA SODDISFATTA", "VERIFICA SODDISFATTA", "VERIFICA SODDISFATTA"}, {column.FlessioneLBL.Text, column.TaglioLBL.Text, column.ConfinLBL.Text})
                       Assert.True(column.RelazioneBT.Enabled)
                       column.DetailsFlessioneBT.PerformClick()
                       column.DetailsTaglioBT.PerformClick()
                       column.DetailsConfinBT.PerformClick()
                       Assert.Equal({"120,5", "110,0", "124,4", "3538,6"}, {My.Forms.DettagliFlessionePilastro.MsdTB.Text, My.Forms.DettagliTaglioPilastro.VsdTB.Text, My.Forms.DettagliTaglioPilastro.VrdTB.Text, My.Forms.DettagliConfinamentoPilastro.NrdTB.Text})

                       ' N = 1700 kN, between 0,5 and 0,6 of fcd·b·h = 3125 kN: the concrete side, 5000·x
                       ' + 603,2·(375 − σs(x)) − Ff = 1700000, gives x = 330,9, σs = 284 MPa; Mrd = 5000·x·
                       ' (460 − 0,4x) + 603,2·375·420 + 6,8 kN/1,1·40 = 542,0 + 95,0 + 0,2 = 637,2 kN·m.
                       column.NsdTB.Text = "1700"
                       column.FlessioneBT.PerformClick()
                       Assert.Equal(637.2, PFMrd_Global, 1)

                       column.PilastroN2ToolStripMenuItem.PerformClick()
                       Assert.Equal({False, True, True, False}, {column.BaseConfTB.Visible, column.DiamTB.Visible, column.AslTB.Visible, column.TaglioLBL.Visible})
                       column.TaglioBT.PerformClick()
                       column.VerConfinBT.PerformClick()
                       ' D = 40 cm: b = h = 400, d = 360, rc = 200 (φR = 1); fcd = 20/1,35 = 14,81, fyd = 281,5.
                       ' VRd,s = 0,9·360·56,5/250·281,5 = 20,6 kN; continuous 100 mm strips, kb = 1, ΓFd =
                       ' 0,037/1,35·√(20·2,21) = 0,1822, ffdd = √(2·230000·0,1822/0,111)/1,2 = 724,1, ffd =
                       ' 0,85·4800/1,1 = 3709: ffed = 724,1·(1 − 200/(6·324)) + ½·(3709 − 724,1)·(1 − 200/324) =
                       ' 1220,8; VRd,f = 0,9·360·1220,8·2·0,111/1,2 = 73,2 kN; VRd = 93,8 < 150 kN.
                       Assert.Equal(93.79, PTVrd_Global, 2)
                       ' Ac = π·40²/4 = 1256,64 cm²; strips 150/250 mm, 2 layers: ρ = 4·0,166·2·150/(400·250) =
                       ' 0,001992, fl = 0,9163, kV = (1 − 100/800)² = 0,7656, fleff = 0,7016; fccd = 14,81·(1 +
                       ' 2,6·(0,7016/14,81)^(2/3)) = 19,86; NRd = (19,86·(125663,7 − 1206,4) + 1206,4·281,5)/1,1
                       ' = 2555,3 kN ≥ 1800.
                       Assert.Equal({40, 1256.64}, {PCDiam_Global, Math.Round(PCCAc_Global, 2)})
                       Assert.Equal("1.256,64", column.AcTB.Text)
                       Assert.Equal(2555.3, PCNrd_Global, 1)
                       Assert.Equal({"VERIFICA NON SODDISFATTA", "VERIFICA SODDISFATTA"}, {column.TaglioLBL.Text, column.ConfinLBL.Text})

                       column.Close()
                       Assert.True(My.Forms.MainForm.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ShearCheckTakesTheUWrapBranchAndTheCrushingCap()
        WithColumn(Sub(column)
                       column.PilastroN1ToolStripMenuItem.PerformClick()
                       ' U wrap over hw = 400 mm: z = min(414, 400); ffed = 728,5·(1 − 200/(3·400)) = 607,1;
                       ' VRd,f = 0,9·460·607,1·2·0,166·100/200/1,2 = 34,8 kN; VRd = 78,0 + 34,8 = 112,8 kN.
                       PTadU_Global = True
                       PThw_Global = 400
                       column.TaglioBT.PerformClick()
                       Assert.Equal(112.78, PTVrd_Global, 2)
                       Assert.Equal("VERIFICA SODDISFATTA", column.TaglioLBL.Text)

                       ' N = 3000 kN: σcp = 3000000/150000 = 20 > fcd/2, αc = 2,5·(1 − 20/20,83) = 0,1;
                       ' VRd,max = 0,9·460·300·0,1·0,5·20,83/2 = 64,7 kN caps the 124,4 kN of the wrap.
                       PTadU_Global = False
                       column.NsdTB.Text = "3000"
                       Assert.False(column.TaglioLBL.Visible)
                       column.TaglioBT.PerformClick()
                       Assert.Equal(64.6875, PTVrd_Global, 3)
                       Assert.Equal("VERIFICA NON SODDISFATTA", column.TaglioLBL.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyOrUnparsableFieldStopsTheChecks()
        WithColumn(Sub(column)
                       column.PilastroN1ToolStripMenuItem.PerformClick()
                       column.VsdTB.Text = ""
                       column.TaglioBT.PerformClick()
                       Assert.Equal({"Compilare i campi vuoti."}, Ui.Messages)
                       Assert.True(column.VsdTB.Focused)
                       Assert.False(column.TaglioLBL.Visible)
                       Assert.False(column.RelazioneBT.Enabled)

                       ' The circular section's steel area that does not parse is cleared when left, so
                       ' the confinement check asks for it instead of using the last parsed value; an edit
                       ' hides the details button that covers the check button.
                       column.PilastroN2ToolStripMenuItem.PerformClick()
                       column.VerConfinBT.PerformClick()
                       column.AslTB.Text = "12a"
                       Assert.False(column.DetailsConfinBT.Visible)
                       column.AslTB.Focus()
                       column.CopTB.Focus()
                       Assert.Equal("", column.AslTB.Text)
                       Ui.Messages.Clear()
                       column.VerConfinBT.PerformClick()
                       Assert.Equal({"Compilare i campi vuoti."}, Ui.Messages)
                       Assert.True(column.AslTB.Focused)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ConfinementPickerWritesItsValuesAndUpdatesTheColumn()
        WithColumn(Sub(column)
                       column.NuovoToolStripMenuItem.PerformClick()
                       column.GeomSezCB.SelectedItem = "Circolare"
                       ' No diameter yet: the message, and the box is unticked again.
                       column.SelRinfConfin.Checked = True
                       Assert.Single(Ui.Messages)
                       Assert.False(column.SelRinfConfin.Checked)

                       column.DiamTB.Text = "50"
                       column.fcmTB.Text = "30"
                       column.SelRinfConfin.Checked = True
                       Dim picker = My.Forms.RinforzoConfinamento
                       Assert.True(picker.Visible)
                       Assert.Equal({"Continuo", "Discontinuo"}, picker.DisposCB.Items.Cast(Of String)())
                       picker.MatRinfCB.SelectedItem = "Vetro"
                       picker.ProdCB.SelectedItem = "Tessuto unidirezionale vetro E 900 g/m2"
                       Assert.Equal({73000.0, 2600, 0.346, 3.5}, {PCEf_Global, PCffk_Global, PCtf_Global, PCepsfk_Global})
                       ' Continuous: the pitch follows the width.
                       picker.bfTB.Text = "200"
                       Assert.Equal("200", picker.PassoTB.Text)
                       picker.DisposCB.SelectedItem = "Discontinuo"
                       picker.bfTB.Text = "100"
                       picker.nsTB.Text = "2"
                       picker.IncTB.Text = "10"
                       picker.SaveConfinBT.PerformClick()
                       Assert.Equal("Compilare i campi vuoti.", Ui.Messages.Last())
                       Assert.True(picker.Visible)

                       picker.PassoTB.Text = "250"
                       picker.EsposCB.SelectedItem = "Esterna"
                       picker.SaveConfinBT.PerformClick()
                       Assert.False(picker.Visible)
                       ' Glass outside: ηa = 0,65.
                       Assert.Equal({100.0, 2, 250, 10, 0.65}, {PCbf_Global, PCns_Global, PCpf_Global, PCalphaf_Global, PCeta_Global})
                       Assert.False(PCContinuo)
                       Assert.Equal({"Modifica", "True", "True", "{X=22,Y=70}"}, {column.ModRinfConfin.Text, column.ModRinfConfin.Visible.ToString(), column.VerConfinBT.Enabled.ToString(), column.SelRinfConfin.Location.ToString()})

                       ' Closing the picker unticks the column's box and puts it back.
                       picker.Close()
                       Assert.False(column.SelRinfConfin.Checked)
                       Assert.Equal(New Drawing.Point(64, 70), column.SelRinfConfin.Location)
                       Assert.False(column.VerConfinBT.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpenRestoresTheExample()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".velvodor")
        WithColumn(Sub(column)
                       column.PilastroN1ToolStripMenuItem.PerformClick()
                       Ui.FileName = file
                       column.SalvaConNomeToolStripMenuItem.PerformClick()
                       ' The example is written in the layout that Salva con nome writes.
                       Assert.Equal(IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bin", "examples", "Pilastro1.velvodor")), IO.File.ReadAllLines(file))

                       column.NuovoToolStripMenuItem.PerformClick()
                       Assert.Equal({"", "False"}, {column.HConfTB.Text, column.SelRinfTaglio.Checked.ToString()})
                       PTVrd_Global = 0
                       Ui.FileName = file
                       column.ApriToolStripMenuItem.PerformClick()
                       Assert.Equal({"50", "100,5", "LC2", "300", "0"}, {column.HConfTB.Text, column.AStaffeTB.Text, column.LvLConCB.SelectedItem, My.Forms.RinforzoConfinamento.bfTB.Text, My.Forms.RinforzoConfinamento.IncTB.Text})
                       Assert.Equal({50.0, 100.5, 20, 200, 300}, {Ph_Global, PTAs_Global, PTs_Global, PTpf_Global, PCpf_Global})
                       column.TaglioBT.PerformClick()
                       Assert.Equal(124.41, PTVrd_Global, 2)

                       ' Apri cancelled in its dialog leaves the column as it was.
                       column.ApriToolStripMenuItem.PerformClick()
                       Assert.Equal({"50", "True"}, {column.HConfTB.Text, column.SelRinfTaglio.Checked.ToString()})
                   End Sub)
        IO.File.Delete(file)
    End Sub

End Class
