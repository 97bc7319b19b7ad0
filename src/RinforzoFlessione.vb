Imports DevComponents.DotNetBar

''' <summary>
''' Dialog for the flexural strengthening of a floor, a beam or a column. oRinforzoSolaio,
''' oRinforzoTrave and oRinforzoPilastro decide which calling form and which set of globals (SF, TF
''' or PF prefix) are read and written. Saving hides the dialog, so the screens can read its
''' choices when they save a file.
''' </summary>
Public Class RinforzoFlessione

    Private Sub RinforzoFlessione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            EsposCB.Items.Add("Interna")
            EsposCB.Items.Add("Esterna")
            EsposCB.Items.Add("Ambiente aggressivo")
            EsposCB.SelectedItem = EsposCB.Items(0)
            ' Each selection fills the next list at once: type, materials, products, properties.
            RiempiCatalogo(TipRinfCB, "tiprinfT")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TipRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipRinfCB.SelectedIndexChanged
        Try
            RiempiCatalogo(MatRinfCB, "matrinf_" & TipRinfCB.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MatRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MatRinfCB.SelectedIndexChanged
        Try
            RiempiProdotti(ProdCB, TipRinfCB.SelectedItem, MatRinfCB.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the product's properties (name|Ef|ffk|tf|epsfk in propmeccrinf) and copies them to
    ''' the globals of the element being edited, then recomputes the anchorage length.
    ''' </summary>
    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged
        Try
            MostraProprieta(ProdCB.SelectedItem, EfTB, ffkTB, tfTB, epsfkTB)
            If oRinforzoSolaio = True Then
                Proprieta(SFEf_Global, SFffk_Global, SFtf_Global, SFepsfk_Global)
            ElseIf oRinforzoTrave = True Then
                Proprieta(TFEf_Global, TFffk_Global, TFtf_Global, TFepsfk_Global)
            ElseIf oRinforzoPilastro = True Then
                Proprieta(PFEf_Global, PFffk_Global, PFtf_Global, PFepsfk_Global)
            End If
            CalcoloLunghezzaOttimale()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Proprieta(ByRef Ef As Double, ByRef ffk As Double, ByRef tf As Double, ByRef epsfk As Double)
        Ef = Convert.ToDouble(EfTB.Text)
        ffk = Convert.ToDouble(ffkTB.Text)
        tf = Convert.ToDouble(tfTB.Text)
        epsfk = Convert.ToDouble(epsfkTB.Text)
    End Sub

    ''' <summary>
    ''' Computes kb, ΓFd, the optimal anchorage length led and the chosen length lb for the element
    ''' being edited, as RinforzoTaglio.CalcoloLunghezzaOttimale does, shows led and lb and stores
    ''' them in globals. Input errors are swallowed and the boxes are left unchanged.
    ''' </summary>
    Public Sub CalcoloLunghezzaOttimale()
        If oRinforzoSolaio = True Then
            Lunghezze(Sbt_Global, SFC_Global, Sfcm_Global, Sfctm_Global, SFEf_Global, SFtf_Global, SFkb_Global, SFGFD_Global, SFled_Global, SFlb_Global)
        ElseIf oRinforzoTrave = True Then
            Lunghezze(Tbase_Global, TFC_Global, Tfcm_Global, Tfctm_Global, TFEf_Global, TFtf_Global, TFkb_Global, TFGFD_Global, TFled_Global, TFlb_Global)
        ElseIf oRinforzoPilastro = True Then
            Lunghezze(Pbase_Global, PFC_Global, Pfcm_Global, Pfctm_Global, PFEf_Global, PFtf_Global, PFkb_Global, PFGFD_Global, PFled_Global, PFlb_Global)
        End If
    End Sub

    Private Sub Lunghezze(base As Double, FC As Double, fcm As Double, fctm As Double, Ef As Double, tf As Double,
                          ByRef kb As Double, ByRef GFD As Double, ByRef led As Double, ByRef lb As Double)
        kb = 0
        GFD = 0
        Try
            bfTB.Text = Replace(bfTB.Text, ".", ",")
            Dim bf As Double = Convert.ToDouble(bfTB.Text)

            ' CNR-DT 200 R1/2013 §4.1.3: kb = sqrt((2 - bf/b)/(1 + bf/b)) >= 1 for bf/b >= 0.25,
            ' 1.18 below; b is the base in cm, hence × 10.
            Dim r As Double = bf / (base * 10)
            If r >= 0.25 Then
                kb = Math.Max(Math.Sqrt((2 - r) / (1 + r)), 1)
            Else
                kb = 1.18
            End If

            ' ΓFd = kb·kG/FC·sqrt(fcm·fctm), kG 0.023 for pre-cured and 0.037 for wet lay-up.
            Dim kG As Double = If(TipRinfCB.SelectedItem = "Pultruso", 0.023, 0.037)
            GFD = kb * kG / FC * Math.Sqrt(fcm * fctm)

            ' fbd = 2·ΓFd/su with su = 0.25 mm; led = max(sqrt(π²·Ef·tf·ΓFd/2)/(kj·fbd), 200 mm)
            ' with kj = 1.25 (§4.1.3), tf the thickness of all the layers.
            Dim fbbd As Double = 2 * GFD / 0.25
            Dim ns As Integer
            If nsTB.Text <> "" Then
                ns = Convert.ToDouble(nsTB.Text)
            Else
                ns = 1
                nsTB.Text = "1"
            End If
            led = Math.Max((1 / (1.25 * fbbd)) * Math.Sqrt(Math.PI ^ 2 * Ef * (tf * ns) * GFD / 2), 200)

            ' lb: led rounded up to a multiple of 50 mm.
            ledTB.Text = led.ToString("N0")
            lbTB.Text = (Math.Ceiling(led / 50) * 50).ToString("N0")
            led = Convert.ToDouble(ledTB.Text)
            lb = Convert.ToDouble(lbTB.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub bfTB_TextChanged(sender As Object, e As EventArgs) Handles bfTB.TextChanged, nsTB.TextChanged
        ' kb depends on the width, led on the number of layers too. A layer box being retyped is
        ' left empty, not refilled with 1.
        If sender Is bfTB Or nsTB.Text <> "" Then CalcoloLunghezzaOttimale()
    End Sub

    ''' <summary>
    ''' Copies the choices to the element's globals and to the calling screen, then hides the
    ''' dialog. If a conversion fails, the "fill in empty fields" message is shown and the dialog
    ''' stays open.
    ''' </summary>
    Private Sub SaveFlessBT_Click(sender As Object, e As EventArgs) Handles SaveFlessBT.Click
        Try
            bfTB.Text = Replace(bfTB.Text, ".", ",")
            nsTB.Text = Replace(nsTB.Text, ".", ",")
            lbTB.Text = Replace(lbTB.Text, ".", ",")
            Dim eta As Double = FattoreAmbientale(EsposCB.SelectedItem, MatRinfCB.SelectedItem)

            If oRinforzoSolaio = True Then
                Salva(SFbf_Global, SFtf_Global, SFns_Global, SFeta_Global, SFled_Global, SFlb_Global, eta)
                RinforzoSolaio.SelRinforzo.Text = "Modifica"
                Mostra(RinforzoSolaio.bfFTB, RinforzoSolaio.tfFTB, RinforzoSolaio.nsFTB, RinforzoSolaio.LedFTB, RinforzoSolaio.TipologiaFLBL, RinforzoSolaio.MaterialeFLBL, RinforzoSolaio.ProdFLBL)
                RinforzoSolaio.FlessioneBT.Enabled = True
                RinforzoSolaio.FlessioneLBL.Visible = False
                RinforzoSolaio.DetailsFlessione.Visible = False
                RinforzoSolaio.RelazioneBT.Enabled = False
            ElseIf oRinforzoTrave = True Then
                Salva(TFbf_Global, TFtf_Global, TFns_Global, TFeta_Global, TFled_Global, TFlb_Global, eta)
                Mostra(RinforzoTrave.bfFTB, RinforzoTrave.tfFTB, RinforzoTrave.nsFTB, RinforzoTrave.LedFTB, RinforzoTrave.TipologiaFLBL, RinforzoTrave.MaterialeFLBL, RinforzoTrave.ProdFLBL)
                RinforzoTrave.ModRinfFlessione.Visible = True
                RinforzoTrave.SelRinfFlessione.Location = New Point(20, 17)
                RinforzoTrave.FlessioneBT.Enabled = True
                RinforzoTrave.VerMNEG.Enabled = True
                RinforzoTrave.FlessioneLBL.Visible = False
                RinforzoTrave.DetailsFlessione.Visible = False
                RinforzoTrave.MNegLBL.Visible = False
                RinforzoTrave.DetailsMNEG.Visible = False
                RinforzoTrave.RelazioneBT.Enabled = False
            ElseIf oRinforzoPilastro = True Then
                Salva(PFbf_Global, PFtf_Global, PFns_Global, PFeta_Global, PFled_Global, PFlb_Global, eta)
                RinforzoPilastro.ModRinfFlessione.Text = "Modifica"
                RinforzoPilastro.ModRinfFlessione.Visible = True
                RinforzoPilastro.SelRinfFlessione.Location = New Point(22, 10)
                RinforzoPilastro.FlessioneBT.Enabled = True
                RinforzoPilastro.FlessioneLBL.Visible = False
                RinforzoPilastro.DetailsFlessioneBT.Visible = False
                RinforzoPilastro.RelazioneBT.Enabled = False
            End If

            ' Hide keeps the entered values and does not raise Closed, so the caller's check box
            ' stays checked.
            Me.Hide()
        Catch ex As Exception
            Me.TopMost = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the saved values. led and lb are read back from their boxes, where a file loader
    ''' writes lb last.
    ''' </summary>
    Private Sub Salva(ByRef bf As Double, ByRef tf As Double, ByRef ns As Double, ByRef etaA As Double, ByRef led As Double, ByRef lb As Double, eta As Double)
        bf = Convert.ToDouble(bfTB.Text)
        tf = Convert.ToDouble(tfTB.Text)
        ns = Convert.ToDouble(nsTB.Text)
        led = Convert.ToDouble(ledTB.Text)
        lb = Convert.ToDouble(lbTB.Text)
        etaA = eta
    End Sub

    Private Sub Mostra(bfF As Control, tfF As Control, nsF As Control, lbF As Control, tipologia As Control, materiale As Control, prodotto As Control)
        bfF.Text = bfTB.Text
        tfF.Text = tfTB.Text
        nsF.Text = nsTB.Text
        lbF.Text = lbTB.Text
        tipologia.Text = TipRinfCB.SelectedItem
        materiale.Text = MatRinfCB.SelectedItem
        prodotto.Text = ProdCB.SelectedItem
    End Sub

    ''' <summary>
    ''' Closing unchecks the caller's selection check box, while hiding after a save leaves it
    ''' checked.
    ''' </summary>
    Private Sub RinforzoFlessione_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        If oRinforzoPilastro = True Then
            RinforzoPilastro.SelRinfFlessione.Checked = False
        End If
        If oRinforzoTrave = True Then
            RinforzoTrave.SelRinfFlessione.Checked = False
        End If
    End Sub

End Class
