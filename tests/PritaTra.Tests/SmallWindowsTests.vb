''' <summary>The steel-area helpers and the shear picker's catalogues.</summary>
Public Class SmallWindowsTests

    <Fact>
    Public Sub SteelAreaHelperWritesTheAreaIntoTheFloorBoxAndGlobal()
        Ui.Run(Sub()
                   ' With this flag set, the helper writes into the floor form's box and
                   ' SAs1_Global. It is reset in Finally so other tests start with the flag
                   ' cleared.
                   oRinforzoSolaio = True
                   Try
                       Dim helper = My.Forms.CalcolaArmaturaInf
                       helper.Show()
                       ' An empty entry: the message, and the box keeps its text.
                       My.Forms.RinforzoSolaio.AreaArmInfTB.Text = "100"
                       helper.NumeroTB.Text = ""
                       helper.DiametroTB.Text = "16"
                       ' Clearing first means only the message from this click is compared; Ui's
                       ' timer closes the box and records its text.
                       Ui.Messages.Clear()
                       helper.ConfermaBT.PerformClick()
                       Assert.Equal({"Compilare i campi vuoti."}, Ui.Messages)
                       Assert.Equal("100", My.Forms.RinforzoSolaio.AreaArmInfTB.Text)
                       ' 4 bars of 16 mm: 4 · π · 16² / 4 = 804,25 mm², shown to one decimal.
                       helper.NumeroTB.Text = "4"
                       helper.ConfermaBT.PerformClick()
                       Assert.Equal("804,2", My.Forms.RinforzoSolaio.AreaArmInfTB.Text)
                       ' The global holds the same one-decimal value as the box: π·256 ≈ 804.248,
                       ' which becomes 804.2.
                       Assert.Equal(804.2, SAs1_Global)
                       ' A valid entry hides the helper; an empty field leaves it open with the
                       ' box unchanged.
                       Assert.False(helper.Visible)
                   Finally
                       oRinforzoSolaio = False
                       My.Forms.CalcolaArmaturaInf.Close()
                       ' Reading My.Forms.RinforzoSolaio created its default instance, so it is
                       ' closed here along with the helper.
                       My.Forms.RinforzoSolaio.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ShearPickerForABeamListsTheCatalogueAndTakesTheProductProperties()
        Ui.Run(Sub()
                   ' The flag selects the beam case for the picker and is cleared in Finally for
                   ' later tests.
                   oRinforzoTrave = True
                   Try
                       Dim picker = My.Forms.RinforzoTaglio
                       picker.Show()
                       Assert.Equal({"Tessuto", "Pultruso"}, picker.TipRinfCB.Items.Cast(Of String)())
                       Assert.Equal({"Carbonio", "Vetro", "Aramide"}, picker.MatRinfCB.Items.Cast(Of String)())
                       ' The product list holds five entries for the initial type and material.
                       Assert.Equal(5, picker.ProdCB.Items.Count)
                       ' Carbon fabric opens on the catalogue's second product, 300 g/m2.
                       Assert.Equal("Tessuto unidirezionale carbonio alta resistenza 300 g/m2", picker.ProdCB.SelectedItem)
                       ' Selecting a product copies its four properties into the TT globals, which
                       ' are read straight after showing the form.
                       Assert.Equal({230000.0, 4800.0, 0.166, 2.1}, {TTEf_Global, TTffk_Global, TTtf_Global, TTepsfk_Global})
                       ' Changing the type refills the product list and reselects, and the TT
                       ' globals follow the new product.
                       picker.TipRinfCB.SelectedItem = "Pultruso"
                       Assert.Equal("Lamina pultrusa carbonio 50x1,2 mm", picker.ProdCB.SelectedItem)
                       Assert.Equal({165000.0, 2800.0, 1.2, 1.7}, {TTEf_Global, TTffk_Global, TTtf_Global, TTepsfk_Global})
                   Finally
                       oRinforzoTrave = False
                       My.Forms.RinforzoTaglio.Close()
                   End Try
               End Sub)
    End Sub

End Class
