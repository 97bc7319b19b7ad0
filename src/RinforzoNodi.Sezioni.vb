' Computes section equilibrium for a reinforced concrete section with tension steel As1 and
' compression steel As2, and sets up the form's defaults. PressoFlessione and Flessione take a
' trial neutral-axis depth xn and return the axial force imbalance, which is zero when xn balances
' the section. Each also stores xn and the resisting moment in form-level fields, so those fields
' hold the values from the latest call. The load handler fills the combo boxes and the load
' factor.
Option Explicit On
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class RinforzoNodi
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Function PressoFlessione(xn As Double, b As Double, h As Double, d As Double, c As Double, Nsd As Double, sigmacd As Double, Es As Double, fyd As Double, As1 As Double, As2 As Double) As Double
        Dim ris, ecs, ecc, fsy, fsc As Double
        Dim Ecu As Double = 0.0035
        ' Strains follow a linear profile through the neutral axis, with Ecu at the compressed
        ' edge; e.g. d=460 and xn=100 give ecs = 0.0035·360/100 = 0.0126, which times Es=200000 is
        ' 2520, far above usual fyd values, so fsy is capped.
        ecs = Ecu * ((d - xn) / xn)
        ecc = Ecu * ((xn - c) / xn)
        ' Stress is capped at fyd in both directions, so a negative strain also stays within yield.
        fsy = Math.Max(-fyd, Math.Min(fyd, ecs * Es))
        fsc = Math.Max(-fyd, Math.Min(fyd, ecc * Es))

        ' Concrete acts as a stress block of depth 0.8·xn; the result is positive when compression
        ' exceeds steel tension plus Nsd.
        ris = 0.8 * xn * b * sigmacd - As1 * fsy + As2 * fsc - Nsd

        Dim Mrd As Double
        If xn < (h / 2) Then   'SEZONE PARZIALMENTE COMPRESA
            Mrd = (0.8 * xn * b * sigmacd * ((h - 0.8 * xn) / 2) + (fsy * As1) * ((h / 2) - c) + (fsc * As2) * ((h / 2) - c)) / 1000000
        Else
            Mrd = (0.8 * xn * b * sigmacd * ((h - 0.8 * xn) / 2) + (fsy * As1) * ((h / 2) - c) + (fsc * As2) * ((h / 2) - c)) / 1000000
        End If
        x_Def = xn
        Mrd_Def = Mrd
        Return ris
    End Function
    Private Function Flessione(xn As Double, b As Double, h As Double, d As Double, c As Double, sigmacd As Double, Es As Double, fyd As Double, As1 As Double, As2 As Double) As Double
        Dim Ris, ecs, ecc, fsy, fsc As Double
        Dim Ecu As Double = 0.0035
        ecs = Ecu * ((d - xn) / xn)
        ecc = Ecu * ((xn - c) / xn)
        fsy = Math.Max(-fyd, Math.Min(fyd, ecs * Es))
        fsc = Math.Max(-fyd, Math.Min(fyd, ecc * Es))

        Dim Mrd As Double = 0
        If xn <= h / 2 Then
            ' Same force balance as PressoFlessione, but with no axial load term.
            Ris = 0.8 * xn * b * sigmacd - As1 * fsy + As2 * fsc
            Mrd = (((0.8 * xn * b * sigmacd) * (xn - (0.8 * xn) / 2)) + fsy * As1 * (d - xn) + fsc * As2 * (xn - c)) / 1000000
        ElseIf xn > h / 2 Then
            Ris = 0.8 * xn * b * sigmacd - As1 * fsy + As2 * fsc
            Mrd = (((h / 2 * b * sigmacd * (h / 4) - (0.8 * xn - h / 2) * b * sigmacd * (xn - (0.8 * xn) / 2)) + fsy * As1 * (d - xn) + fsc * As2 * (xn - c)) / 1000000)
        End If
        MrdT_Def = Mrd
        xT_Def = xn

        Return Ris
    End Function
    Private Sub BTN_CTamp_Click(sender As Object, e As EventArgs) Handles BTN_CTamp.Click
        FRM_NE_Tamponatura.Show()
    End Sub
    Private Sub BTN_CTrave_Click(sender As Object, e As EventArgs) Handles BTN_CTrave.Click
        FRM_NE_Trave.Show()
    End Sub
    Private Sub RinforzoNodi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        oRinforzoNodi = True
        LvLConCB.Items.Add("LC1")
        LvLConCB.Items.Add("LC2")
        LvLConCB.Items.Add("LC3")
        ' Selecting the first entry ensures each list has a choice as soon as the form loads.
        LvLConCB.SelectedItem = LvLConCB.Items.Item(0)

        CB_Piano.Items.Add("Intermedio")
        CB_Piano.Items.Add("Ultimo")
        CB_Piano.SelectedItem = CB_Piano.Items.Item(0)

        'INIZIALIZZO FATT C
        NFC_Global = 1.35
        FattConfTB.Text = NFC_Global.ToString("N2")

    End Sub
End Class
