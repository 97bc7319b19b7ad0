' A bending check of a T-shaped section (slab width and depth, web width, total depth, top and
' bottom steel) is driven by this partial form. Text and combo inputs are parsed after their dots
' become commas, and the results are stored in shared *_Global values. Most values are stored on
' Validated; fymTB and EsTB are stored on TextChanged. The confidence-level combo sets FC and the
' design strengths derived from the mean values, so it must run before the FlessioneBT check reads
' them. The check computes the design moment, a cracking moment of the homogenised section and two
' root searches through f and f2, then compares SFMsd_Global with SFMrd_Global. Nearly every input
' edit hides the verdict so a result from older inputs is not left on screen.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class RinforzoSolaio
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Recomputes ftm, Ecm, fcd and fyd from whatever mean values are already typed, and stores
    ''' them in the globals the check reads.
    ''' </summary>
    Private Sub LvLConCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LvLConCB.SelectedIndexChanged
        ' FC divides the mean strengths below and is the SFC_Global that the check and the
        ' picker read. An item other than LC1–LC3 leaves FC at its previous value.
        If LvLConCB.SelectedItem = "LC1" Then
            FC = 1.35
        ElseIf LvLConCB.SelectedItem = "LC2" Then
            FC = 1.2
        ElseIf LvLConCB.SelectedItem = "LC3" Then
            FC = 1.0
        End If
        SFC_Global = FC
        Try
            ' An empty fcmTB skips the concrete values. A non-numeric one throws, and the catch
            ' shows the message.
            If fcmTB.Text <> "" Then
                fcmTB.Text = Replace(fcmTB.Text, ".", ",")
                Dim fcMedia As Double = Convert.ToDouble(fcmTB.Text)
                ' Example with fcMedia = 30 and LC2: ftm = 0.3 * 30^(2/3) ≈ 0.3 * 9.65 ≈ 2.90, Ecm
                ' = 22000 * 3.8^0.3 ≈ 32837, and fcd = 30 / 1.2 = 25.00.
                Dim ftmMedia As Double = 0.3 * fcMedia ^ (2 / 3)
                ftmTB.Text = ftmMedia.ToString("N2")
                Dim EcmValore As Double = 22000 * ((fcMedia + 8) / 10) ^ (0.3)
                EcmTB.Text = EcmValore.ToString("N0")
                SEc_Global = EcmValore
                Dim FcdValore As Double = fcMedia / FC
                fcdTB.Text = FcdValore.ToString("N2")
                Sfcd_Global = FcdValore
                ' Only in Modifica mode is RinforzoFlessione.CalcoloLunghezzaOttimale rerun after
                ' the new concrete values are stored.
                If SelRinforzo.Text = "Modifica" Then
                    RinforzoFlessione.CalcoloLunghezzaOttimale()
                End If
            End If
            If fymTB.Text <> "" Then
                fymTB.Text = Replace(fymTB.Text, ".", ",")
                Dim fykValore As Double = Convert.ToDouble(fymTB.Text)
                ' The same division as for fcd applies: fyk 450 with LC1 gives fyd = 450 / 1.35 =
                ' 333.33.
                Dim fydValore As Double = fykValore / FC
                fydTB.Text = fydValore.ToString("N2")
                Sfyd_Global = fydValore
            End If
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Verificare i dati immessi e controllare le unità di misura", "ATTENZIONE")

        End Try
        ' These lines run even after a caught error, so FattConfTB always shows the new FC and any
        ' earlier verdict is hidden.
        FattConfTB.Text = FC.ToString("N2")
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub fymTB_TextChanged(sender As Object, e As EventArgs) Handles fymTB.TextChanged
        Try
            ' Assigning Text moves the caret, so its position is saved and restored. The
            ' assignment raises TextChanged once more; that call finds no dot, the text is
            ' unchanged, and no further event follows.
            Dim pos As Integer = fymTB.SelectionStart
            fymTB.Text = Replace(fymTB.Text, ".", ",")
            fymTB.SelectionStart = pos
            ' Empty or non-numeric text throws here and the empty catch swallows it. Sfyd_Global
            ' and the shown verdict stay as they were until the text parses.
            Dim fykValore As Double = Convert.ToDouble(fymTB.Text)
            Dim fydValore As Double = fykValore / FC
            fydTB.Text = fydValore.ToString("N2")
            Sfyd_Global = fydValore
            DetailsFlessione.Visible = False
            FlessioneLBL.Visible = False
            RelazioneBT.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AnalisiDeiCarichiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnalisiDeiCarichiToolStripMenuItem.Click
        AnalisiCarichi.Show()
    End Sub

    Private Sub BTravettoTB_Validated(sender As Object, e As EventArgs) Handles BTravettoTB.Validated
        Try
            BTravettoTB.Text = Replace(BTravettoTB.Text, ".", ",")
            Sbt_Global = Convert.ToDouble(BTravettoTB.Text)
        Catch ex As Exception
            BTravettoTB.Text = ""
        End Try
    End Sub


    ''' <summary>
    ''' Unlike the other inputs, this handler makes no dot replacement. ftmTB is filled by the
    ''' confidence-level handler, so an empty ftmTB throws after Sfcm_Global is already updated and
    ''' then clears fcmTB.
    ''' </summary>
    Private Sub fcmTB_Validated(sender As Object, e As EventArgs) Handles fcmTB.Validated
        Try
            Sfcm_Global = Convert.ToDouble(fcmTB.Text)
            Sfctm_Global = Convert.ToDouble(ftmTB.Text)
        Catch ex As Exception
            fcmTB.Text = ""
        End Try
    End Sub


    ''' <summary>
    ''' Runs on every keystroke, before Validated has stored the new width in Sbt_Global.
    ''' </summary>
    Private Sub BTravettoTB_TextChanged(sender As Object, e As EventArgs) Handles BTravettoTB.TextChanged
        If SelRinforzo.Text = "Modifica" Then
            RinforzoFlessione.CalcoloLunghezzaOttimale()
        End If
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs the bending check only when all fifteen boxes are filled and SelRinforzo reads
    ''' Modifica; otherwise it asks for the empty fields.
    ''' </summary>
    Private Sub FlessioneBT_Click(sender As Object, e As EventArgs) Handles FlessioneBT.Click
        Try
            ' These are the fifteen required boxes. Their order also decides which empty box
            ' receives focus below.
            Dim arrTextbox As Array = {Gk1TB, Gk2TB, QkTB, QSLUTB, LsolaioTB, HTravettoTB, BTravettoTB, HsolettaTB, ITravettiTB, CopriferroTB, fcmTB, AreaArmSUPTB, AreaArmInfTB, fymTB, EsTB}
            ' Each filled box adds one and each empty box subtracts one, so conta reaches 15 only
            ' when none is empty.
            Dim conta As Integer = 0
            For i As Integer = 0 To UBound(arrTextbox)
                If String.IsNullOrEmpty(arrTextbox(i).Text) Then
                    conta = conta - 1
                Else
                    conta = conta + 1
                End If
            Next

            ' With all boxes filled but a mode other than Modifica, the "fill empty fields"
            ' message still appears.
            If conta = UBound(arrTextbox) + 1 And SelRinforzo.Text = "Modifica" Then


                Dim gammaF As Double = 1.1
                Dim gammaM As Double = 1.1
                Dim kb As Double = ((1 / gammaF) * Math.Sqrt(((2 * SFEf_Global * SFGFD_Global) / SFtf_Global)))
                Dim Fbdd As Double = kb * (SFlb_Global / SFled_Global) * (2 - (SFlb_Global / SFled_Global))
                Dim kbproposta As Double = 1.25
                Dim S As Double = 0.1
                Dim T As Double = (2 * SFkb_Global * S / SFC_Global)
                Dim U As Double = (Sfctm_Global * Sfcm_Global)
                Dim Fbd1 As Double = (kbproposta / gammaF) * Math.Sqrt((((SFEf_Global / SFtf_Global) * T) * Math.Sqrt(U)))
                ' Sfyd_Global was computed as fyk / FC and SFC_Global equals FC, so B is fyk / Es:
                ' for example 450 * 1.0 / 200000 = 0.00225.
                Dim B As Double = (Sfyd_Global * SFC_Global) / SEs_Global
                Dim esfd As Double = SFeta_Global * SFepsfk_Global / gammaF
                ' The design strain is the smaller of esfd and the larger of Fbd1 / Ef and B. It
                ' is kept in Sepsfd_Global.
                Dim C As Double = Math.Max(Fbd1 / SFEf_Global, B)
                Dim D As Double = (Math.Min(esfd, C))
                Sepsfd_Global = D

                Dim alpha As Double = 0.5
                Dim Ef As Double = 15
                ' Heights are multiplied by 10 before use. Happ is the full depth and ycdf is the
                ' full depth less cover, which is the level paired with SAs1_Global below.
                Dim Happ As Double = (Sht_Global + Shs_Global) * 10
                Dim ycdf As Double = (Sht_Global + Shs_Global - Scop_Global) * 10

                Dim X As Double
                Dim MsdT As Double
                ' q spreads QSLUTB over the spacing ITravettiTB / 100, and the span enters as
                ' Sl_Global / 100.
                Dim q As Double = Convert.ToDouble(QSLUTB.Text) * (Convert.ToDouble(ITravettiTB.Text) / 100)
                ' The moment coefficients are 1/8, 1/24 and 9/128 of q*L^2. Example: q = 10 and L
                ' = 500 give L/100 = 5, so 10 * 25 / 8 = 31.25 for Appoggio-appoggio. With no
                ' matching item, MsdT stays 0 and SFMsd_Global keeps its previous value.
                If VincoliCB.SelectedItem = "Appoggio-appoggio" Then
                    MsdT = q * (Sl_Global / 100) ^ 2 / 8
                    SFMsd_Global = MsdT
                ElseIf VincoliCB.SelectedItem = "Incastro-incastro" Then
                    MsdT = q * (Sl_Global / 100) ^ 2 / 24
                    SFMsd_Global = MsdT
                ElseIf VincoliCB.SelectedItem = "Incastro-appoggio" Then
                    MsdT = 9 * q * (Sl_Global / 100) ^ 2 / 128
                    SFMsd_Global = MsdT
                End If

                Dim Zbt As Double = Sbt_Global * 10
                Dim Zbs As Double = Sbs_Global * 10
                Dim Zhs As Double = Shs_Global * 10
                Dim Zcop As Double = Scop_Global * 10
                ' fcdt is the mean tensile strength divided by 1.2. alpha weights the concrete
                ' below the axis, and Ef multiplies the steel areas SAs1_Global and SAs2_Global.
                Dim fcdt As Double = Sfctm_Global / 1.2
                ' bA, bB and bC are the coefficients of a quadratic in the axis depth X, assuming
                ' the axis lies in the slab. The alpha*Zbt terms cancel, so bA = 0.5 * Zbs * (1 -
                ' alpha).
                Dim bA As Double = 0.5 * Zbs - 0.5 * alpha * Zbt - 0.5 * alpha * Zbs + 0.5 * alpha * Zbt
                Dim bB As Double = alpha * Zbt * Happ + alpha * Zbs * Zhs - alpha * Zbt * Zhs + (Ef * SAs1_Global) + (Ef * SAs2_Global)
                Dim bC As Double = 0.5 * alpha * Zbt * Zhs ^ 2 - 0.5 * alpha * Zbt * Happ ^ 2 - 0.5 * alpha * Zbs * Zhs ^ 2 - (Ef * SAs1_Global * ycdf) - (Ef * SAs2_Global * Zcop)
                ' X is the larger root. A negative discriminant makes Math.Sqrt return NaN rather
                ' than throw, and that NaN carries through X and Mcr.
                Dim X1 As Double = ((-bB - Math.Sqrt((bB ^ 2) - (4 * bA * bC))) / (2 * bA))
                Dim X2 As Double = ((-bB + Math.Sqrt((bB ^ 2) - (4 * bA * bC))) / (2 * bA))
                X = Math.Max(X1, X2)
                Dim yc As Double
                Dim Mcr As Double
                ' When X <= Zhs, Mcr is the second moment about the axis of the compressed slab,
                ' the alpha-weighted concrete below it and the steel times Ef. Otherwise the
                ' quadratic is rebuilt for an axis in the web, and the slab overhang beyond the
                ' axis is subtracted.
                If X <= Zhs Then
                    yc = X
                    Mcr = 1 / 3 * Zbs * yc ^ 3 + 1 / 3 * alpha * Zbt * (Happ - yc) ^ 3 + 1 / 3 * alpha * (Zbs - Zbt) * (Zhs - yc) ^ 3 + (Ef * SAs1_Global * (ycdf - yc) ^ 2) + (Ef * SAs2_Global * (yc - Zcop) ^ 2)
                Else
                    bA = 0.5 * (Sbt_Global * 10) - 0.5 * alpha * (Sbt_Global * 10)
                    bB = (Sbs_Global * 10) * (Shs_Global * 10) - (Sbt_Global * 10) * (Shs_Global * 10) + alpha * (Sbt_Global * 10) * Happ + (Ef * SAs1_Global) + (Ef * SAs2_Global)
                    bC = 0.5 * (Sbt_Global * 10) * (Shs_Global * 10) ^ 2 - 0.5 * (Sbs_Global * 10) * (Shs_Global * 10) ^ 2 - 0.5 * alpha * (Sbt_Global * 10) * Happ ^ 2 - (Ef * SAs1_Global * ycdf) - (Ef * SAs2_Global * (Scop_Global * 10))
                    X1 = ((-bB - Math.Sqrt((bB ^ 2) - (4 * bA * bC))) / (2 * bA))
                    X2 = ((-bB + Math.Sqrt((bB ^ 2) - (4 * bA * bC))) / (2 * bA))
                    X = Math.Max(X1, X2)
                    yc = X
                    Mcr = (1 / 3 * (Sbs_Global * 10) * yc ^ 3) - (1 / 3 * (Sbs_Global * 10 - Sbt_Global * 10) * (yc - (Shs_Global * 10)) ^ 3) _
                    + (1 / 3 * alpha * (Sbt_Global * 10) * (Happ - yc) ^ 3) _
                    + (Ef * SAs1_Global * (ycdf - yc) ^ 2) + (Ef * SAs2_Global * (yc - (Scop_Global * 10)) ^ 2)
                End If
                ' Mcr / (Happ - yc) is the section modulus to the bottom fibre. Multiplying by
                ' fcdt / alpha gives the moment at which that fibre reaches fcdt; the division by
                ' 1,000,000 changes units, and the result is stored as SFMcr_Global.
                Dim MrdFRP As Double = ((fcdt / alpha) * (Mcr / (Happ - yc))) / 1000000
                SFMcr_Global = MrdFRP
                Console.WriteLine("xc: " & X)
                Console.WriteLine("Mcr: " & MrdFRP)

                ' bA and bB are reused as the ends of the first search interval, 0 and Happ - 1.
                bA = 0
                bB = Happ - 1
                Dim fA As Double = f(bA)
                Dim fB As Double = f(bB)
                Dim f2A, f2B, x2A, x2B As Double
                Dim iter1 As Double = 0
                ' The search runs only if f changes sign between 0 and Happ - 1. Otherwise iter1
                ' is set to 10001 and no verdict is shown.
                If fA * fB < 0 Then
                    Do
                        ' This is a false-position step with bA held fixed: the new end is where
                        ' the line through (bA, fA) and (bB, fB) crosses zero. Exiting after 10000
                        ' steps leaves iter1 at 10001, the same value as the no-sign-change case.
                        bB = bA - (bB - bA) / (fB - fA) * fA
                        fB = f(bB)
                        iter1 += 1
                        If iter1 > 10000 Then
                            Exit Do
                        End If
                    Loop Until Math.Abs(fB) <= 0.05
                Else
                    iter1 = 10001
                End If
                ' The second search applies the same step to f2 from 0.1 to Happ, with tolerance
                ' 0.0005 and at most 1000 steps. It is skipped when f2 does not change sign.
                x2A = 0.1
                x2B = Happ
                f2A = f2(x2A)
                f2B = f2(x2B)
                Dim iter2 As Double = 0
                If f2A * f2B < 0 Then
                    Do
                        x2B = x2A - (x2B - x2A) / (f2B - f2A) * f2A
                        f2B = f2(x2B)
                        iter2 += 1
                        If iter2 > 1000 Then
                            Exit Do
                        End If
                    Loop Until Math.Abs(f2B) <= 0.0005
                End If
                ' Math.Min would return NaN if either value were NaN, so a NaN MrdCLS_Local is
                ' left out and MrdFRP_Local alone is used.
                If Not Double.IsNaN(MrdCLS_Local) Then
                    SFMrd_Global = Math.Min(MrdFRP_Local, MrdCLS_Local)
                Else
                    SFMrd_Global = MrdFRP_Local
                End If
                Console.WriteLine("MrdCLS: " & MrdCLS_Local)
                Console.WriteLine("MrdFRP: " & MrdFRP_Local)
                ' A verdict appears only when the first search converged. If SFMsd_Global equals
                ' SFMrd_Global, neither branch runs and the label keeps its previous text, which
                ' the next test then reads.
                If iter1 <= 10000 Then
                    DetailsFlessione.Visible = True
                    If SFMsd_Global < SFMrd_Global Then
                        FlessioneLBL.Visible = True
                        FlessioneLBL.Text = "VERIFICA SODDISFATTA"
                        FlessioneLBL.ForeColor = Color.Green
                        ' The shorter satisfied text starts at x 19, and the longer failing text
                        ' starts at x 10.
                        FlessioneLBL.Location = New Point(19, 53)
                    ElseIf SFMsd_Global > SFMrd_Global Then
                        FlessioneLBL.Visible = True
                        FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
                        FlessioneLBL.ForeColor = Color.Red
                        FlessioneLBL.Location = New Point(10, 53)
                    End If
                    If FlessioneLBL.Text = "VERIFICA SODDISFATTA" Then
                        RelazioneBT.Enabled = True
                    End If
                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.Show("Non è stato possibile trovare una soluzione. Verificare i dati immessi e controllare le unità di misura", "ATTENZIONE")
                    FlessioneLBL.Text = ""
                End If
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Focus goes to the first empty box in array order. If none is empty, focus does
                ' not move.
                For i As Integer = 0 To UBound(arrTextbox)
                    If String.IsNullOrEmpty(arrTextbox(i).Text) Then
                        arrTextbox(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            ' Reached when a conversion inside the check throws, for example on non-numeric text
            ' in QSLUTB or ITravettiTB.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Verificare i dati immessi e controllare le unità di misura", "ATTENZIONE")

        End Try
    End Sub

    Private Sub HTravettoTB_Validated(sender As Object, e As EventArgs) Handles HTravettoTB.Validated
        Try
            HTravettoTB.Text = Replace(HTravettoTB.Text, ".", ",")
            Sht_Global = Convert.ToDouble(HTravettoTB.Text)
        Catch ex As Exception
            HTravettoTB.Text = ""
        End Try
    End Sub

    Private Sub HsolettaTB_Validated(sender As Object, e As EventArgs) Handles HsolettaTB.Validated
        Try
            HsolettaTB.Text = Replace(HsolettaTB.Text, ".", ",")
            Shs_Global = Convert.ToDouble(HsolettaTB.Text)
        Catch ex As Exception
            HsolettaTB.Text = ""
        End Try
    End Sub

    Private Sub LsolaioTB_Validated(sender As Object, e As EventArgs) Handles LsolaioTB.Validated
        Try
            LsolaioTB.Text = Replace(LsolaioTB.Text, ".", ",")
            Sl_Global = Convert.ToDouble(LsolaioTB.Text)
        Catch ex As Exception
            LsolaioTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' AreaArmSUPTB feeds SAs2_Global, the steel placed at the cover depth in the check.
    ''' AreaArmInfTB feeds SAs1_Global, the steel placed at ycdf.
    ''' </summary>
    Private Sub AreaArmSUPTB_Validated(sender As Object, e As EventArgs) Handles AreaArmSUPTB.Validated
        Try
            AreaArmSUPTB.Text = Replace(AreaArmSUPTB.Text, ".", ",")
            SAs2_Global = Convert.ToDouble(AreaArmSUPTB.Text)
        Catch ex As Exception
            AreaArmSUPTB.Text = ""
        End Try
    End Sub

    Private Sub AreaArmInfTB_Validated(sender As Object, e As EventArgs) Handles AreaArmInfTB.Validated
        Try
            AreaArmInfTB.Text = Replace(AreaArmInfTB.Text, ".", ",")
            SAs1_Global = Convert.ToDouble(AreaArmInfTB.Text)
        Catch ex As Exception
            AreaArmInfTB.Text = ""
        End Try
    End Sub

    Private Sub CopriferroTB_Validated(sender As Object, e As EventArgs) Handles CopriferroTB.Validated
        Try
            CopriferroTB.Text = Replace(CopriferroTB.Text, ".", ",")
            Scop_Global = Convert.ToDouble(CopriferroTB.Text)
        Catch ex As Exception
            CopriferroTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Like fymTB: the caret is kept, errors are swallowed, and SEs_Global is set on each parseable
    ''' keystroke rather than on Validated.
    ''' </summary>
    Private Sub EsTB_TextChanged(sender As Object, e As EventArgs) Handles EsTB.TextChanged
        Try
            Dim pos As Integer = EsTB.SelectionStart
            EsTB.Text = Replace(EsTB.Text, ".", ",")
            EsTB.SelectionStart = pos
            SEs_Global = Convert.ToDouble(EsTB.Text)
            DetailsFlessione.Visible = False
            FlessioneLBL.Visible = False
            RelazioneBT.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DetailsFlessione_Click(sender As Object, e As EventArgs) Handles DetailsFlessione.Click
        DettagliFlessioneSolaio.Show()
    End Sub

    Private Sub Infoht_Click(sender As Object, e As EventArgs) Handles Infoht.Click
        InfoSolaio.Show()
    End Sub

    Private Sub Infobt_Click(sender As Object, e As EventArgs) Handles Infobt.Click
        InfoSolaio.Show()
    End Sub

    Private Sub Infohs_Click(sender As Object, e As EventArgs) Handles Infohs.Click
        InfoSolaio.Show()
    End Sub

    Private Sub Infoi_Click(sender As Object, e As EventArgs) Handles Infoi.Click
        InfoSolaio.Show()
    End Sub

    ''' <summary>
    ''' These TextChanged handlers only hide the verdict and disable the report. The values
    ''' themselves reach the globals in the Validated handlers.
    ''' </summary>
    Private Sub LsolaioTB_TextChanged(sender As Object, e As EventArgs) Handles LsolaioTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub HTravettoTB_TextChanged(sender As Object, e As EventArgs) Handles HTravettoTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub HsolettaTB_TextChanged(sender As Object, e As EventArgs) Handles HsolettaTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub ITravettiTB_TextChanged(sender As Object, e As EventArgs) Handles ITravettiTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub CopriferroTB_TextChanged(sender As Object, e As EventArgs) Handles CopriferroTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub AreaArmSUPTB_TextChanged(sender As Object, e As EventArgs) Handles AreaArmSUPTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub AreaArmInfTB_TextChanged(sender As Object, e As EventArgs) Handles AreaArmInfTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub VincoliCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VincoliCB.SelectedIndexChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub QkTB_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles QkTB.Validating
        Try
            ' QSLU = 1.3 Gk1 + 1.5 Gk2 + 1.5 Qk: for 3, 2 and 2 this gives 3.90 + 3.00 + 3.00 =
            ' 9.90. Only Gk2TB and QkTB are tested for text, so an empty Gk1TB throws and QSLUTB
            ' is left unchanged.
            If AutoQSLU.Checked = True Then
                If Gk2TB.Text <> "" And QkTB.Text <> "" Then
                    Gk1TB.Text = Replace(Gk1TB.Text, ".", ",")
                    Gk2TB.Text = Replace(Gk2TB.Text, ".", ",")
                    QkTB.Text = Replace(QkTB.Text, ".", ",")
                    QSLUTB.Text = ((Convert.ToDouble(Gk1TB.Text) * 1.3) + (Convert.ToDouble(Gk2TB.Text) * 1.5) + (Convert.ToDouble(QkTB.Text) * 1.5)).ToString("N2")
                End If
            End If
            DetailsFlessione.Visible = False
            FlessioneLBL.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Load edits hide the verdict but, unlike the other inputs, leave RelazioneBT as it is.
    ''' </summary>
    Private Sub Gk1TB_TextChanged(sender As Object, e As EventArgs) Handles Gk1TB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
    End Sub

    Private Sub Gk2TB_TextChanged(sender As Object, e As EventArgs) Handles Gk2TB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
    End Sub

    Private Sub QkTB_TextChanged(sender As Object, e As EventArgs) Handles QkTB.TextChanged
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
    End Sub

End Class
