' Partial form class that checks a reinforced concrete section and sets up the form's inputs.
' PressoFlessione and Flessione each take a trial neutral-axis depth xn and return a force-balance
' residual. Each one also writes xn and a resisting moment into form-level fields as a side
' effect. Button handlers open two other forms, and the Load handler fills the combo boxes and
' sets a default confidence factor.
Partial Public Class FRM_NodoInterno
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Function PressoFlessione(ByVal xn As Double, ByVal b As Double, ByVal h As Double, ByVal d As Double, ByVal c As Double, ByVal Nsd As Double, ByVal sigmacd As Double, ByVal Es As Double, ByVal fyd As Double, ByVal As1 As Double, ByVal As2 As Double) As Double
        Dim Epsi_c As Double = 0.0035
        Dim Epsi_s1 As Double
        Dim Epsi_s2 As Double
        ' Strains come from a linear profile with the compressed edge at 0.0035. With xn = 0 the
        ' Double divisions give infinities rather than throwing.
        Epsi_s1 = Epsi_c * ((d - xn) / xn)
        Epsi_s2 = Epsi_c * ((xn - c) / xn)
        Dim sigma_S1 As Double
        Dim sigma_S2 As Double
        ' Both sides are capped at fyd in magnitude. Example: xn = 100, d = 450, c = 50, Es = 200000
        ' gives strains of 0.01225 and 0.00175, so with fyd = 391.3 the stresses are 391.3 and
        ' 350.
        sigma_S1 = Math.Max(-fyd, Math.Min(fyd, Epsi_s1 * Es))
        sigma_S2 = Math.Max(-fyd, Math.Min(fyd, Epsi_s2 * Es))

        Dim f As Double
        ' Residual is compression-block force minus tension steel plus compression steel minus
        ' Nsd, so zero means axial equilibrium at this xn.
        f = (0.8 * xn * b * sigmacd) - As1 * sigma_S1 + As2 * sigma_S2 - Nsd
        Dim MRd As Double
        If xn < h / 2.0 Then
            ' Moment about mid-height, scaled by 1/1,000,000: the concrete block acts at (h -
            ' 0.8xn)/2 and each steel layer at h/2 - c.
            MRd = (((0.8 * xn * b * sigmacd) * ((h - (0.8 * xn)) / 2.0)) + (sigma_S1 * As1 * ((h / 2.0) - c)) + (sigma_S2 * As2 * ((h / 2.0) - c))) / 1000000
        Else
            MRd = (((0.8 * xn * b * sigmacd) * ((h - (0.8 * xn)) / 2.0)) + (sigma_S1 * As1 * ((h / 2.0) - c)) + (sigma_S2 * As2 * ((h / 2.0) - c))) / 1000000
        End If
        ' The return value carries only the residual, so callers must read the moment and its
        ' depth from these fields afterwards.
        x_Def = xn
        Mrd_Def = MRd
        PressoFlessione = f
    End Function

    Private Function Flessione(ByVal xn As Double, ByVal b As Double, ByVal h As Double, ByVal d As Double, ByVal c As Double, ByVal sigmacd As Double, ByVal Es As Double, ByVal fyd As Double, ByVal As1 As Double, ByVal As2 As Double) As Double
        Dim Epsi_c As Double = 0.0035
        Dim Epsi_s1 As Double
        Dim Epsi_s2 As Double
        Epsi_s1 = Epsi_c * ((d - xn) / xn)
        Epsi_s2 = Epsi_c * ((xn - c) / xn)
        Dim sigma_S1 As Double
        Dim sigma_S2 As Double
        sigma_S1 = Math.Max(-fyd, Math.Min(fyd, Epsi_s1 * Es))
        sigma_S2 = Math.Max(-fyd, Math.Min(fyd, Epsi_s2 * Es))

        Dim f As Double
        Dim MT As Double
        ' Residual without axial load; the moment is taken about the neutral axis, with a
        ' different concrete term once xn passes h/2.
        If xn <= h / 2 Then
            f = (0.8 * xn * b * sigmacd) - As1 * sigma_S1 + As2 * sigma_S2
            MT = ((0.8 * xn * b * sigmacd * (xn - ((0.8 * xn) / 2.0))) + (sigma_S1 * As1 * (d - xn)) + (sigma_S2 * As2 * (xn - c))) / 1000000
        ElseIf xn > h / 2 Then
            f = (0.8 * xn * b * sigmacd) - As1 * sigma_S1 + As2 * sigma_S2
            MT = (((h / 2.0) * b * sigmacd * (h / 4.0)) - (((0.8 * xn) - (h / 2.0)) * b * sigmacd * (xn - ((0.8 * xn) / 2.0))) + (sigma_S1 * As1 * (d - xn)) + (sigma_S2 * As2 * (xn - c))) / 1000000

        End If

        MrdT_Def = MT
        xT_Def = xn

        Flessione = f

    End Function

    Private Sub BTN_CTamp_Click(sender As Object, e As EventArgs) Handles BTN_CTamp.Click
        FRM_NI_Tamponatura.Show()
    End Sub

    Private Sub BTN_CTrave_Click(sender As Object, e As EventArgs) Handles BTN_CTrave.Click
        FRM_NI_Trave.Show()
    End Sub

    Private Sub FRM_NodoInterno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        oNodoInterno = True

        LvLConCB.Items.Add("LC1")
        LvLConCB.Items.Add("LC2")
        LvLConCB.Items.Add("LC3")
        ' Selecting item 0 gives each combo a value before the user picks one.
        LvLConCB.SelectedItem = LvLConCB.Items.Item(0)

        CB_Piano.Items.Add("Intermedio")
        CB_Piano.Items.Add("Ultimo")
        CB_Piano.SelectedItem = CB_Piano.Items.Item(0)

        ' The default factor 1.35 is shown with two decimals.
        NFC_Global = 1.35
        FattConfTB.Text = NFC_Global.ToString("N2")

    End Sub

End Class
