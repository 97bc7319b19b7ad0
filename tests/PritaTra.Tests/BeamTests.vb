''' <summary>The beam screen (RinforzoTrave): loads, materials, FRP pickers, the three checks, files.</summary>
Public Class BeamTests

    Private Shared Sub WithBeam(body As Action(Of RinforzoTrave))
        Ui.Run(Sub()
                   Dim beam = My.Forms.RinforzoTrave
                   beam.Show()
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
        box.Focus()
        box.Text = testo
        prossimo.Focus()
    End Sub

    <Fact>
    Public Sub OpensFromMainFormDerivesLoadsAndMaterialsAndTakesBothFrps()
        Ui.Run(Sub()
                   Dim main = My.Forms.MainForm
                   main.Show()
                   main.TraveBT.PerformClick()
                   Dim beam = My.Forms.RinforzoTrave
                   Try
                       Assert.False(main.Visible)
                       Assert.False(beam.ModRinfFlessione.Visible)
                       Assert.Equal({"Appoggio-appoggio", "Incastro-incastro", "Incastro-appoggio"}, beam.VincoliCB.Items.Cast(Of String)())
                       beam.LvLConCB.SelectedItem = "LC3"
                       beam.fcmTB.Text = "30"
                       beam.fymTB.Text = "450"
                       ' FC 1,0: fctm = 0,3 · 30^(2/3) = 2,90, fcd = 30, fyd = 450; LC2 then divides by 1,2.
                       Assert.Equal({"1,00", "2,90", "30,00", "450,00"}, {beam.FattConfTB.Text, beam.ftmTB.Text, beam.fcdTB.Text, beam.fydTB.Text})
                       beam.LvLConCB.SelectedItem = "LC2"
                       Assert.Equal({"25,00", "375,00"}, {beam.fcdTB.Text, beam.fydTB.Text})

                       ' 1,3 · 3 + 1,5 · 2 + 1,5 · 2 = 9,90 kN/m², over 4 m: 39,60 kN/m.
                       Digita(beam.Gk1TB, "3", beam.Gk2TB)
                       Digita(beam.Gk2TB, "2", beam.QkTB)
                       Digita(beam.QkTB, "2", beam.AreaInfluenzaTB)
                       Digita(beam.AreaInfluenzaTB, "4", beam.BaseTB)
                       Assert.Equal({"9,90", "39,60"}, {beam.QSLUTB.Text, beam.QTRSLUTB.Text})
                       Digita(beam.BaseTB, "30.5", beam.AltezzaTB)
                       Digita(beam.AltezzaTB, "50", beam.fcmTB)
                       Digita(beam.fcmTB, "25", beam.EsTB)
                       Assert.Equal({30.5, 50, 25, 2.56, 25 / 1.2}, {Tbase_Global, Th_Global, Tfcm_Global, Tfctm_Global, Tfcd_Global})

                       beam.SelRinfFlessione.Checked = True
                       Dim flex = My.Forms.RinforzoFlessione
                       Assert.True(flex.Visible)
                       flex.ProdCB.SelectedItem = "Tessuto unidirezionale carbonio alta resistenza 300 g/m2"
                       flex.bfTB.Text = "150"
                       ' The beam's base reaches kb: √((2 − 150/305)/(1 + 150/305)) = 1,0055.
                       Assert.Equal(1.0055, TFkb_Global, 4)
                       flex.SaveFlessBT.PerformClick()
                       Assert.True(beam.ModRinfFlessione.Visible And beam.FlessioneBT.Enabled And beam.VerMNEG.Enabled)
                       Assert.Equal({"150", "0,166"}, {beam.bfFTB.Text, beam.tfFTB.Text})

                       beam.SelRinfTaglio.Checked = True
                       Dim shear = My.Forms.RinforzoTaglio
                       Assert.True(shear.Visible)
                       ' U wrap, continuous: the pitch follows the width.
                       shear.bfTB.Text = "100"
                       shear.betaTB.Text = "90"
                       shear.hwTBB.Text = "450"
                       shear.SaveVBT.PerformClick()
                       Assert.True(beam.ModRinfTaglio.Visible And beam.TaglioBT.Enabled)
                       Assert.Equal({100.0, 100, 450, 90}, {TTbf_Global, TTpf_Global, TThw_Global, TTbeta_Global})
                       Assert.True(TTadU_Global)
                   Finally
                       beam.Close()
                   End Try
                   Assert.True(main.Visible)
                   Assert.False(oRinforzoTrave)
               End Sub)
    End Sub

End Class
