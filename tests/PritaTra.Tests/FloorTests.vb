''' <summary>The floor screen (RinforzoSolaio) and the flexural FRP picker.</summary>
Public Class FloorTests

    Private Shared Sub WithFloor(body As Action(Of RinforzoSolaio))
        Ui.Run(Sub()
                   Dim floor = My.Forms.RinforzoSolaio
                   floor.Show()
                   Ui.Messages.Clear()
                   Try
                       body(floor)
                   Finally
                       floor.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ExamplesLoadAndTheFlexureCheckGivesTheirVerdicts()
        WithFloor(Sub(floor)
                      floor.SolaioN1ToolStripMenuItem.PerformClick()
                      floor.FlessioneBT.PerformClick()
                      ' QSLU 8,89 kN/m² on joists 50 cm apart: q = 4,445 kN/m; pinned span 5 m:
                      ' Msd = 4,445 · 5² / 8 = 13,89 kN·m.
                      Assert.Equal(13.890625, SFMsd_Global, 6)
                      ' Slab 50 × 4 cm, fcd = 25/1,35: x ≈ 0,8·x·500·18,5 balancing As1·fyd =
                      ' 226·318,5 ≈ 72 kN and the FRP (100 × 0,166 mm at εfd ≈ 0,0063, ≈ 24 kN):
                      ' Mrd ≈ 72·0,21 + 24·0,235 ≈ 20,8 kN·m > Msd. On the concrete side the axis
                      ' (17 mm) lies above the top bars (25 mm), which pull: 21,1 kN·m, so the FRP
                      ' side governs.
                      Assert.Equal(20.82, SFMrd_Global, 2)
                      Assert.Equal("VERIFICA SODDISFATTA", floor.FlessioneLBL.Text)
                      Assert.True(floor.RelazioneBT.Enabled)
                      floor.DetailsFlessione.PerformClick()
                      Assert.Equal("13,9", My.Forms.DettagliFlessioneSolaio.MsdTB.Text)
                      My.Forms.DettagliFlessioneSolaio.Close()

                      ' 900 mm² below: the axis (40,6 mm) passes the 40 mm slab, the stress block
                      ' (0,8·x = 32,4 mm) does not, so the section works as a 500 mm rectangle.
                      floor.AreaArmInfTB.Focus()
                      floor.AreaArmInfTB.Text = "900"
                      floor.FlessioneBT.Focus()
                      floor.FlessioneBT.PerformClick()
                      Assert.Equal(62.2, SFMrd_Global, 1)
                      Assert.Equal("VERIFICA SODDISFATTA", floor.FlessioneLBL.Text)

                      ' A height that does not parse is cleared when left, and the check asks for it.
                      floor.HTravettoTB.Focus()
                      floor.HTravettoTB.Text = "2O"
                      floor.FlessioneBT.Focus()
                      Assert.Equal("", floor.HTravettoTB.Text)
                      Assert.Equal(20.0, Sht_Global)
                      floor.FlessioneBT.PerformClick()
                      Assert.Equal("Compilare i campi vuoti.", Ui.Messages.Last())

                      floor.SolaioN2ToolStripMenuItem.PerformClick()
                      ' LC2: FC = 1,2 reaches the check, fcd = 25 / 1,2.
                      Assert.Equal(1.2, SFC_Global)
                      Assert.Equal(25 / 1.2, Sfcd_Global, 6)
                      floor.FlessioneBT.PerformClick()
                      ' QSLU 11,89 · 0,5 = 5,945 kN/m over 6 m: Msd = 5,945 · 36 / 8 = 26,75 kN·m,
                      ' while 157 mm² of steel and a 50 mm strip give about 16 kN·m.
                      Assert.Equal(26.7525, SFMsd_Global, 6)
                      Assert.Equal("VERIFICA NON SODDISFATTA", floor.FlessioneLBL.Text)
                      Assert.False(floor.RelazioneBT.Enabled)
                  End Sub)
    End Sub

    <Fact>
    Public Sub MaterialAndLoadBoxesDeriveTheirValues()
        WithFloor(Sub(floor)
                      floor.LvLConCB.SelectedItem = "LC2"
                      floor.fcmTB.Text = "30"
                      ' fctm = 0,3 · 30^(2/3) = 2,90; Ecm = 22000 · 3,8^0,3 = 32837; fcd = 30 / 1,2.
                      Assert.Equal({"2,90", "32837", "25,00"}, {floor.ftmTB.Text, floor.EcmTB.Text, floor.fcdTB.Text})
                      floor.fymTB.Text = "450"
                      Assert.Equal("375,00", floor.fydTB.Text)

                      ' The joist width typed with a dot: 12.5 cm, not 125.
                      floor.BTravettoTB.Focus()
                      floor.BTravettoTB.Text = "12.5"
                      floor.HsolettaTB.Focus()
                      Assert.Equal(12.5, Sbt_Global)

                      floor.Gk1TB.Text = "3"
                      floor.Gk2TB.Text = "2"
                      floor.QkTB.Text = "2"
                      floor.AutoQSLU.Checked = False
                      floor.AutoQSLU.Checked = True
                      ' 1,3 · 3 + 1,5 · 2 + 1,5 · 2 = 9,90 kN/m².
                      Assert.Equal("9,90", floor.QSLUTB.Text)

                      ' Analisi dei carichi: one row 0,2 m × 1 m × 25 kN/m³ = 5 kN/m² into Gk1.
                      floor.AnalisiDeiCarichiToolStripMenuItem.PerformClick()
                      Dim loads = My.Forms.AnalisiCarichi
                      loads.ButtonX1.PerformClick()
                      loads.DataGridViewX1.Rows(0).Cells(1).Value = "0.2"
                      loads.DataGridViewX1.Rows(0).Cells(2).Value = "1"
                      loads.DataGridViewX1.Rows(0).Cells(3).Value = "25"
                      loads.SaveMod.PerformClick()
                      Assert.Equal("5,00", floor.Gk1TB.Text)
                      loads.Close()
                  End Sub)
    End Sub

    <Fact>
    Public Sub PickingTheFrpComputesItsAnchorageAndEnablesTheCheck()
        WithFloor(Sub(floor)
                      floor.NuovoToolStripMenuItem.PerformClick()
                      ' Geometry and concrete first.
                      floor.SelRinforzo.PerformClick()
                      Assert.Single(Ui.Messages)
                      Assert.False(My.Forms.RinforzoFlessione.Visible)
                      For Each box In {floor.LsolaioTB, floor.HTravettoTB, floor.BTravettoTB, floor.HsolettaTB, floor.ITravettiTB, floor.CopriferroTB, floor.fcmTB}
                          box.Text = "10"
                          box.Focus()
                      Next
                      floor.fcmTB.Text = "25"
                      floor.FlessioneBT.Focus()
                      floor.SelRinforzo.PerformClick()
                      Dim picker = My.Forms.RinforzoFlessione
                      Assert.True(picker.Visible)

                      ' A 100 × 1,4 mm carbon laminate 20 mm wide on a 10 cm joist: bf/b = 0,2 <
                      ' 0,25, kb = 1,18; ΓFd = 1,18 · 0,023 / 1,35 · √(25 · 2,56) = 0,1608;
                      ' fbd = 2 · 0,1608 / 0,25 = 1,2866; led = √(π² · 165000 · 1,4 · 0,1608 / 2) /
                      ' (1,25 · 1,2866) = 266 mm, lb = 300 mm.
                      picker.TipRinfCB.SelectedItem = "Pultruso"
                      picker.ProdCB.SelectedItem = "Lamina pultrusa carbonio 100x1,4 mm"
                      picker.nsTB.Text = "1"
                      picker.bfTB.Text = "20"
                      Assert.Equal(1.18, SFkb_Global)
                      Assert.Equal({"266", "300"}, {picker.ledTB.Text, picker.lbTB.Text})
                      ' Two layers, retyped: the emptied box is not refilled with 1. tf·ns = 2,8 mm, led =
                      ' 266·√2 = 377, lb = 400.
                      picker.nsTB.Text = ""
                      Assert.Equal("", picker.nsTB.Text)
                      picker.nsTB.Text = "2"
                      Assert.Equal({"377", "400"}, {picker.ledTB.Text, picker.lbTB.Text})

                      picker.bfTB.Text = ""
                      picker.SaveFlessBT.PerformClick()
                      Assert.Equal("Compilare i campi vuoti.", Ui.Messages.Last())
                      Assert.True(picker.Visible)

                      picker.bfTB.Text = "20"
                      picker.EsposCB.SelectedItem = "Esterna"
                      picker.SaveFlessBT.PerformClick()
                      Assert.False(picker.Visible)
                      Assert.Equal({"Modifica", "20", "400", "Pultruso"}, {floor.SelRinforzo.Text, floor.bfFTB.Text, floor.LedFTB.Text, floor.TipologiaFLBL.Text})
                      Assert.True(floor.FlessioneBT.Enabled)
                      Assert.Equal({20.0, 1.4, 377, 400, 0.85}, {SFbf_Global, SFtf_Global, SFled_Global, SFlb_Global, SFeta_Global})
                  End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpenRestoresTheValuesAndNewClearsThem()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".velvodor")
        WithFloor(Sub(floor)
                      floor.SolaioN2ToolStripMenuItem.PerformClick()
                      ' A load typed by hand, Auto off.
                      floor.AutoQSLU.Checked = False
                      floor.QSLUTB.Text = "12,5"
                      Ui.FileName = file
                      floor.SalvaConNomeToolStripMenuItem.PerformClick()

                      floor.NuovoToolStripMenuItem.PerformClick()
                      Assert.Equal("", floor.LsolaioTB.Text)
                      ' An empty field: the message, and the first empty box gets the focus.
                      floor.FlessioneBT.PerformClick()
                      Assert.Equal({"Compilare i campi vuoti."}, Ui.Messages)
                      Assert.True(floor.Gk1TB.Focused)

                      ' A new start ticks Auto.
                      floor.AutoQSLU.Checked = True
                      Ui.FileName = file
                      floor.ApriToolStripMenuItem.PerformClick()
                      Assert.Equal({"600", "157", "LC2", "50", "250", "12,5"}, {floor.LsolaioTB.Text, floor.AreaArmInfTB.Text, floor.LvLConCB.SelectedItem, floor.bfFTB.Text, floor.LedFTB.Text, floor.QSLUTB.Text})
                      Assert.Equal("Tessuto unidirezionale carbonio alta resistenza 200 g/m2", My.Forms.RinforzoFlessione.ProdCB.SelectedItem)
                      Assert.Equal({600.0, 157, 50, 0.85}, {Sl_Global, SAs1_Global, SFbf_Global, SFeta_Global})
                  End Sub)
        IO.File.Delete(file)
    End Sub

End Class
