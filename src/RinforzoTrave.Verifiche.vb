Imports DevComponents.DotNetBar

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

#Region "Verifica M positivo"
    Private Sub FlessioneBT_Click(sender As Object, e As EventArgs) Handles FlessioneBT.Click
        Try
            ' The same boxes, count and guard as VerMNEG_Click.
            Dim txtBoxArray As Array = New DevComponents.DotNetBar.Controls.TextBoxX() {Gk1TB, Gk2TB, QkTB, QSLUTB, QTRSLUTB, LtraveTB, BaseTB, AltezzaTB, CopriferroTB, fcmTB, AreaArmSUPTB, AreaArmInfTB, fymTB, EsTB}
            Dim cont As Integer = 0
            For i = 0 To UBound(txtBoxArray)
                If String.IsNullOrEmpty(txtBoxArray(i).Text) Then
                    cont = cont - 1
                Else
                    cont = cont + 1
                End If
            Next

            If cont = UBound(txtBoxArray) + 1 And ModRinfFlessione.Visible = True Then
                Const Namax As Double = 10000
                Const tol As Double = 0.05
                Dim gammac As Double = 1.1

                ' Design strain as VerMNEG_Click: min(ηa·εfk/γ, ffdd,2/Ef) with the intermediate
                ' debonding stress ffdd,2 = kq/γ·√(Ef/tf·2·kb·kG2/FC·√(fcm·fctm)), kq 1,25,
                ' kG2 0,1 (CNR-DT 200 R1/2013 §4.1.4).
                Dim GFdFRP As Double = 1.25 / gammac * Math.Sqrt(TFEf_Global / TFtf_Global * (2 * TFkb_Global * 0.1 / TFC_Global) * Math.Sqrt(Tfcm_Global * Tfctm_Global))
                TFepsfd_Global = Math.Min(TFeta_Global * TFepsfk_Global / gammac, GFdFRP / TFEf_Global)

                ' Span moment by restraint, as the floor: qL²/8, qL²/24, 9qL²/128, the span in cm.
                Dim Q As Double = Convert.ToDouble(QTRSLUTB.Text)
                Dim L As Double = Tl_Global / 100
                If VincoliCB.SelectedItem = "Appoggio-appoggio" Then
                    TFMsd_Global = Q * L ^ 2 / 8
                ElseIf VincoliCB.SelectedItem = "Incastro-incastro" Then
                    TFMsd_Global = Q * L ^ 2 / 24
                ElseIf VincoliCB.SelectedItem = "Incastro-appoggio" Then
                    TFMsd_Global = 9 * Q * L ^ 2 / 128
                End If

                ' Neutral axis by the same search as VerMNEG_Click, FRP side then concrete side.
                Dim fLow, fSup, Low, Sup, conta As Double
                Dim h As Double = Th_Global * 10
                Low = 0
                Sup = h - 1
                fLow = fFRP(Low)
                fSup = fFRP(Sup)
                conta = 0
                If fLow * fSup < 0 Then
                    Do
                        Sup = Low - (Sup - Low) / (fSup - fLow) * fLow
                        fSup = fFRP(Sup)
                        conta += 1
                        If conta > Namax Then
                            Exit Do
                        End If
                    Loop Until Math.Abs(fSup) <= tol
                End If

                Low = 0.1
                Sup = h
                fLow = fCLS(Low)
                fSup = fCLS(Sup)
                conta = 0
                If fLow * fSup < 0 Then
                    Do
                        Sup = Low - (Sup - Low) / (fSup - fLow) * fLow
                        fSup = fCLS(Sup)
                        conta += 1
                        If conta > Namax Then
                            Exit Do
                        End If
                    Loop Until Math.Abs(fSup) <= tol
                End If

                If Not Double.IsNaN(MrdCLS_Local) Then
                    TFMrd_Global = Math.Min(MrdFRP_Local, MrdCLS_Local)
                Else
                    TFMrd_Global = MrdFRP_Local
                End If

                DetailsFlessione.Visible = True
                FlessioneLBL.Visible = True
                If TFMsd_Global < TFMrd_Global Then
                    FlessioneLBL.Text = "VERIFICA SODDISFATTA"
                    FlessioneLBL.ForeColor = Color.Green
                    FlessioneLBL.Location = New Point(19, 53)
                Else
                    FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
                    FlessioneLBL.ForeColor = Color.Red
                    FlessioneLBL.Location = New Point(6, 53)
                End If
                RelazioneBT.Enabled = True
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                For i = 0 To UBound(txtBoxArray)
                    If String.IsNullOrEmpty(txtBoxArray(i).Text) Then
                        txtBoxArray(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile eseguire la verifica.")
        End Try
    End Sub
#End Region

#Region "Verifica a taglio"
    Private Sub TaglioBT_Click(sender As Object, e As EventArgs) Handles TaglioBT.Click
        Try
            Dim txtBoxArray As Array = New DevComponents.DotNetBar.Controls.TextBoxX() {Gk1TB, Gk2TB, QkTB, QSLUTB, QTRSLUTB, LtraveTB, BaseTB, AltezzaTB, CopriferroTB, fcmTB, AStaffeTB, alphaTB, SStaffeTB, fymTB, EsTB}
            Dim cont As Integer = 0
            For i = 0 To UBound(txtBoxArray)
                If String.IsNullOrEmpty(txtBoxArray(i).Text) Then
                    cont = cont - 1
                Else
                    cont = cont + 1
                End If
            Next

            If cont = UBound(txtBoxArray) + 1 And ModRinfTaglio.Visible = True Then
                ' Support shear by restraint: qL/2, qL/2, and 5qL/8 at the fixed end.
                Dim Q As Double = Convert.ToDouble(QTRSLUTB.Text)
                Dim L As Double = Tl_Global / 100
                If VincoliCB.SelectedItem = "Appoggio-appoggio" Or VincoliCB.SelectedItem = "Incastro-incastro" Then
                    TTVsd_Global = Q * L / 2
                ElseIf VincoliCB.SelectedItem = "Incastro-appoggio" Then
                    TTVsd_Global = 5 * Q * L / 8
                End If

                ' Sizes in cm × 10 to mm, stirrup pitch too; no axial load. A full wrap covers the
                ' whole height, and the beam has no corner radius: φR takes its least value 0,2.
                Dim h As Double = Th_Global * 10
                Dim hw As Double = If(TTadU_Global, TThw_Global, h)
                TTVrd_Global = TaglioResistente(Tbase_Global * 10, h, h - Tcop_Global * 10, Tfcd_Global, Tfyd_Global,
                                                TTAs_Global, TTs_Global * 10, TTalpha_Global, 0,
                                                TTbf_Global, TTpf_Global, TTns_Global, TTtf_Global, TTEf_Global, TTffk_Global,
                                                TTeta_Global, TTGFD_Global, TTled_Global, TTbeta_Global, hw, TTadU_Global, 0)

                DetailsTaglioBT.Visible = True
                TaglioLBL.Visible = True
                If TTVsd_Global <= TTVrd_Global Then
                    TaglioLBL.Text = "VERIFICA SODDISFATTA"
                    TaglioLBL.ForeColor = Color.Green
                    TaglioLBL.Location = New Point(19, 53)
                Else
                    TaglioLBL.Text = "VERIFICA NON SODDISFATTA"
                    TaglioLBL.ForeColor = Color.Red
                    TaglioLBL.Location = New Point(7, 53)
                End If
                RelazioneBT.Enabled = True
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                For i = 0 To UBound(txtBoxArray)
                    If String.IsNullOrEmpty(txtBoxArray(i).Text) Then
                        txtBoxArray(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile eseguire la verifica.")
        End Try
    End Sub
#End Region

End Class
