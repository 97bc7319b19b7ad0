Partial Public Class RinforzoTrave
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Funzioni di rottura lato FRP e lato cls"

    ''' <summary>
    ''' Axial residual of the rectangular beam section for a trial neutral-axis depth xn (mm from
    ''' the compressed edge), with no axial load, as RinforzoPilastro's fFRP and fCLS: the FRP on
    ''' the tension face (edge h), the steel Ateso in tension at d = h - c and Acompr in compression
    ''' at c. On the FRP side the strains pivot on εfd at the FRP, on the concrete side on 0.0035 at
    ''' the compressed edge with the FRP strain capped at εfd. Mrd gets the moment for that xn, in
    ''' kN·m, taken about the tension steel (stress block 0.8·xn at 0.4·xn, FRP at lever arm c
    ''' divided by γRd = 1.1 as the column does).
    ''' </summary>
    Private Function Residuo(xn As Double, latoFRP As Boolean, Ateso As Double, Acompr As Double, ByRef Mrd As Double) As Double
        Dim b As Double = Tbase_Global * 10
        Dim h As Double = Th_Global * 10
        Dim c As Double = Tcop_Global * 10
        Dim d As Double = h - c
        Dim Af As Double = TFbf_Global * TFtf_Global * TFns_Global

        ' Curvature of the linear strain profile (zero strain at xn).
        Dim k As Double = If(latoFRP, TFepsfd_Global / (h - xn), 0.0035 / xn)
        Dim epsf As Double = Math.Min(TFepsfd_Global, k * (h - xn))
        Dim eps1 As Double = k * (d - xn)
        Dim eps2 As Double = k * (xn - c)

        Dim sigmaf As Double = Math.Min(TFffk_Global, epsf * TFEf_Global)
        Dim sigmas1 As Double = Math.Min(Tfyd_Global, eps1 * TEs_Global)
        Dim sigmas2 As Double = Math.Min(Tfyd_Global, eps2 * TEs_Global)

        Mrd = (0.8 * xn * b * Tfcd_Global * (d - 0.4 * xn) + Acompr * sigmas2 * (d - c) + Af * sigmaf / 1.1 * c) / 1000000
        Return 0.8 * xn * b * Tfcd_Global - Ateso * sigmas1 + Acompr * sigmas2 - Af * sigmaf
    End Function

    ''' <summary>Positive (sagging) moment, FRP side: FRP on the bottom face, TAs1 in tension.</summary>
    Private Function fFRP(xn As Double) As Double
        Return Residuo(xn, True, TAs1_Global, TAs2_Global, MrdFRP_Local)
    End Function

    Private Function fCLS(xn As Double) As Double
        Return Residuo(xn, False, TAs1_Global, TAs2_Global, MrdCLS_Local)
    End Function

    ''' <summary>
    ''' Negative (hogging) moment, FRP side: FRP on the top face, TAs2 in tension and TAs1 in
    ''' compression. MrdFRPN_Local gets the moment as a positive kN·m value.
    ''' </summary>
    Private Function fFRPN(xn As Double) As Double
        Return Residuo(xn, True, TAs2_Global, TAs1_Global, MrdFRPN_Local)
    End Function

    Private Function fCLSN(xn As Double) As Double
        Return Residuo(xn, False, TAs2_Global, TAs1_Global, MrdCLSN_Local)
    End Function

#End Region

End Class
