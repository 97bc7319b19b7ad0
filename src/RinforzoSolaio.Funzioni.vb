' Checks a floor section with a slab over a web, strengthened with FRP, using f and f2. Each takes
' a trial neutral axis depth xn and returns the horizontal force balance of the section. f assumes
' the FRP reaches its design strain. f2 assumes the top concrete fibre reaches 0.0035. Each stores
' a resisting moment in a shared field. Both read shared geometry, material and reinforcement
' fields that the form's events fill, and input handlers hide old results after any edit. Loading
' and closing swap this form with the main form and close companion forms.
Partial Public Class RinforzoSolaio
    Inherits DevComponents.DotNetBar.Office2007Form

#Region " Funzioni "

    Private Function f(xn As Double) As Double

        ' Dichiarazione delle funzioni locali
        Dim fsa, eps1, eps2, epsf, epsfd, Mfs, Sbs_Local, Shs_Local, Sbt_Local, Sht_Local, ht, d, c, afrp, Fcd, sigmas1, sigmas2, sigmaf, fyd, gamma_F As Double

        ' Geometry globals are multiplied by 10 before use, and every length below, including xn,
        ' is in those scaled units.
        Sbs_Local = Sbs_Global * 10
        Shs_Local = Shs_Global * 10
        Sbt_Local = Sbt_Global * 10
        Sht_Local = Sht_Global * 10

        gamma_F = 1.1

        ' TRAVE CON SOLAIO SUPERIORE

        ht = (Shs_Global + Sht_Global) * 10
        ' With Shs_Global 5, Sht_Global 40 and Scop_Global 3, ht is 450, d is 420 and c is 30.
        d = ht - Scop_Global * 10
        c = Scop_Global * 10
        epsf = 0
        ' The FRP area is the product of the three FRP globals, so its force enters the balance as
        ' a single tensile term.
        afrp = SFbf_Global * SFtf_Global * SFns_Global
        fyd = Sfyd_Global / SEs_Global
        epsfd = Sepsfd_Global

        ' Steel strains are the FRP limit strain scaled by distance from the neutral axis over ht
        ' - xn. With the numbers above and xn 50, eps1 is 0.925 epsfd and eps2 is 0.05 epsfd. An
        ' xn equal to ht divides by zero and gives infinite strains.
        eps1 = (epsfd + epsf) * ((d - xn) / (ht - xn))
        eps2 = (epsfd + epsf) * ((xn - c) / (ht - xn))

        Dim EStemp As Double

        EStemp = xn * epsfd / (ht - xn)

        epsf = Math.Min(0.0035, EStemp)

        Fcd = Sfcd_Global
        ' Each stress is its elastic value capped above by the strength; nothing limits it from
        ' below here.
        sigmaf = Math.Min(SFffk_Global, epsfd * SFEf_Global)
        sigmas1 = Math.Min(Sfyd_Global, eps1 * SEs_Global)
        sigmas2 = Math.Min(Sfyd_Global, eps2 * SEs_Global)


        ' The stress block depth 0.8 xn is compared with the scaled slab thickness. With slab 50
        ' and xn 50 the block is 40, so it lies in the slab with width Sbs. With xn 100 the block
        ' is 80, so the full slab counts plus 30 of web width Sbt. fsa is concrete plus compressed
        ' steel minus tension steel and FRP, so it is zero at the equilibrium depth. Mfs sums
        ' force times arm, divides the FRP term by gamma_F and scales the total down by 1,000,000.
        If 0.8 * xn < Shs_Global * 10 Then
            'SLU flessione valido per armatura compressa  <= 0.45Xc/d===> verificato da delta <1.5
            fsa = 0.8 * xn * Sbs_Local * Fcd - SAs1_Global * sigmas1 + SAs2_Global * sigmas2 - afrp * sigmaf

            'Calcolo del momento resistente dei soli elementi in cls
            Mfs = ((0.8 * xn * Sbs_Local * Fcd * (d - (0.4 * xn))) + (SAs2_Global * sigmas2 * (d - c)) + ((afrp * sigmaf) / gamma_F * c)) / 1000000
        Else
            ' fsa = (sigmas1 * As1 + Fcd * (0.8 * xn - hs) * Bt) - sigmas2 * As2 - sigmaf * Af
            fsa = ((Sbs_Local * Shs_Local) + ((0.8 * xn - Shs_Local) * Sbt_Local)) * Fcd - SAs1_Global * sigmas1 + SAs2_Global * sigmas2 - afrp * sigmaf

            'calcolo del momento resistente dei soli elementi in cls
            Mfs = (((Shs_Local * Sbs_Local * Fcd) * (d - (0.5 * Shs_Local))) + (((0.8 * xn) - Shs_Local) * Sbt_Local * Fcd * (Sht_Local - c - ((0.8 * xn) - Shs_Local) / 2)) + (SAs2_Global * sigmas2 * (d - c)) + ((afrp * sigmaf) / gamma_F * c)) / 1000000
        End If
        ' Each call overwrites MrdFRP_Local, so it holds the moment for the last xn passed in.
        MrdFRP_Local = Mfs
        ' Every call writes its inputs and results to the console, once per trial xn.
        Console.WriteLine("ROTTURA LATO FRP")
        Console.WriteLine("bs: " & Sbs_Local)
        Console.WriteLine("htot: " & ht)
        Console.WriteLine("d: " & d)
        Console.WriteLine("c: " & c)
        Console.WriteLine("Af: " & afrp)
        Console.WriteLine("As1: " & SAs1_Global)
        Console.WriteLine("AS2: " & SAs2_Global)
        Console.WriteLine("xn: " & xn)
        Console.WriteLine("epsf: " & epsfd)
        Console.WriteLine("eps1: " & eps1)
        Console.WriteLine("eps2: " & eps2)
        Console.WriteLine("sigmaf: " & sigmaf)
        Console.WriteLine("sigmac :" & Fcd)
        Console.WriteLine("sigmas1 :" & sigmas1)
        Console.WriteLine("sigmas2 :" & sigmas2)

        Return fsa
    End Function

    ''' <summary>
    ''' Same balance as f, but with the top concrete strain fixed at 0.0035, so the FRP strain
    ''' follows from the linear strain profile.
    ''' </summary>
    Private Function f2(xn As Double) As Double
        ' Dichiarazione delle funzioni locali
        Dim fsa, eps1, eps2, epsf, Mfs, Sbs_Local, Shs_Local, Sbt_Local, Sht_Local, ht, d, c, afrp, Fcd, sigmas1, sigmas2, sigmaf, fyd, gamma_F As Double

        Sbs_Local = Sbs_Global * 10
        Shs_Local = Shs_Global * 10
        Sbt_Local = Sbt_Global * 10
        Sht_Local = Sht_Global * 10

        gamma_F = 1.1

        ' TRAVE CON SOLAIO SUPERIORE

        ht = Shs_Global * 10 + Sht_Global * 10
        d = ht - Scop_Global * 10
        c = Scop_Global * 10
        epsf = 0

        afrp = SFbf_Global * SFtf_Global * SFns_Global
        fyd = Sfyd_Global / SEs_Global

        Dim EStemp As Double = 0.0035

        ' With ht 450 and xn 50 the profile gives 0.0035 / 50 × 400 = 0.028, which is used unless
        ' Sepsfd_Global is smaller; epsf is 0 here, so the subtraction changes nothing. An xn of 0
        ' divides by zero.
        epsf = Math.Min((EStemp / xn) * (ht - xn) - epsf, Sepsfd_Global)
        ' With d 420, c 30 and xn 50, eps1 is 0.0259 and eps2 is 0.0014; any xn below 30 makes
        ' eps2 negative.
        eps1 = (EStemp / xn) * (d - xn)
        eps2 = (EStemp / xn) * (xn - c)

        Fcd = Sfcd_Global
        sigmaf = Math.Min(SFffk_Global, epsf * SFEf_Global)
        sigmas1 = Math.Min(Sfyd_Global, eps1 * SEs_Global)
        ' The stress keeps the sign of eps2, so it turns tensile when xn < c, limited to Sfyd_Global either way.
        sigmas2 = Math.Max(-Sfyd_Global, Math.Min(Sfyd_Global, eps2 * SEs_Global))

        ' As in f, the flange test here uses the stress block depth 0.8 * xn rather than xn.
        If 0.8 * xn < Shs_Global * 10 Then
            ''SLU flessione valido per armatura compressa  <= 0.45Xc/d===> verificato da delta <1.5
            fsa = 0.8 * xn * Sbs_Local * Fcd - (SAs1_Global * sigmas1) + SAs2_Global * sigmas2 - afrp * sigmaf

            'Calcolo del momento resistente dei soli elementi in cls
            Mfs = ((0.8 * xn * Sbs_Local * Fcd * (d - (0.4 * xn))) + (SAs2_Global * sigmas2 * (d - c)) + ((afrp * sigmaf) / gamma_F * c)) / 1000000
        Else
            ' fsa = (sigmas1 * As1 + Fcd * (0.8 * xn - hs) * Bt) - sigmas2 * As2 - sigmaf * Af
            fsa = ((Sbs_Local * Shs_Local) + ((0.8 * xn - Shs_Local) * Sbt_Local)) * Fcd - SAs1_Global * sigmas1 + SAs2_Global * sigmas2 - afrp * sigmaf

            'calcolo del momento resistente dei soli elementi in cls
            Mfs = (((Shs_Local * Sbs_Local * Fcd) * (d - (0.5 * Shs_Local))) + (((0.8 * xn) - Shs_Local) * Sbt_Local * Fcd * (Sht_Local - c - ((0.8 * xn) - Shs_Local) / 2)) + (SAs2_Global * sigmas2 * (d - c)) + ((afrp * sigmaf) / gamma_F * c)) / 1000000
        End If

        ' Overwritten on each call, like MrdFRP_Local in f, so it reflects the last xn tried.
        MrdCLS_Local = Mfs

        Console.WriteLine("ROTTURA LATO CLS")
        Console.WriteLine("bs: " & Sbs_Local)
        Console.WriteLine("htot: " & ht)
        Console.WriteLine("d: " & d)
        Console.WriteLine("c: " & c)
        Console.WriteLine("Af: " & afrp)
        Console.WriteLine("As1: " & SAs1_Global)
        Console.WriteLine("AS2: " & SAs2_Global)
        Console.WriteLine("xn: " & xn)
        Console.WriteLine("epsfd:" & Sepsfd_Global)
        Console.WriteLine("epsf: " & epsf)
        Console.WriteLine("eps1: " & eps1)
        Console.WriteLine("eps2: " & eps2)
        Console.WriteLine("sigmaf: " & sigmaf)
        Console.WriteLine("sigmac :" & Fcd)
        Console.WriteLine("sigmas1 :" & sigmas1)
        Console.WriteLine("sigmas2 :" & sigmas2)

        Return fsa

    End Function

    ''' <summary>
    ''' Sets the open flag, closes the other strengthening forms, hides the main form and fills
    ''' defaults. Errors from Close, such as on a form already closed, are ignored.
    ''' </summary>
    Private Sub RinforzoSolaio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        oRinforzoSolaio = True

        Try
            RinforzoTrave.Close()
        Catch ex As Exception
        End Try

        Try
            RinforzoPilastro.Close()
        Catch ex As Exception
        End Try

        MainForm.Hide()


        VincoliCB.Items.Add("Appoggio-appoggio")
        VincoliCB.Items.Add("Incastro-incastro")
        VincoliCB.Items.Add("Incastro-appoggio")
        ' Choosing the first entry gives each combo a default selection before any user input.
        VincoliCB.SelectedItem = VincoliCB.Items.Item(0)

        LvLConCB.Items.Add("LC1")
        LvLConCB.Items.Add("LC2")
        LvLConCB.Items.Add("LC3")
        LvLConCB.SelectedItem = LvLConCB.Items.Item(0)

        ' SFC_Global is reset to 1.35 on every load, overwriting any earlier value.
        SFC_Global = 1.35

        BalloonInfoSolaio.ShowAlways = True
        BalloonInfoSolaio.ShowCloseButton = False
        BalloonInfoSolaio.DefaultBalloonWidth = 150
        BalloonInfoSolaio.SetBalloonText(Infoht, "Clicca per maggiori dettagli.")
        BalloonInfoSolaio.SetBalloonText(Infobt, "Clicca per maggiori dettagli.")
        BalloonInfoSolaio.SetBalloonText(Infohs, "Clicca per maggiori dettagli.")
        BalloonInfoSolaio.SetBalloonText(Infoi, "Clicca per maggiori dettagli.")
    End Sub

    Private Sub AreaArmSUPTB_Click(sender As Object, e As EventArgs) Handles AreaArmSUPTB.Click
        CalcolaArmaturaSup.Show()
    End Sub

    Private Sub AreaArmInfTB_Click(sender As Object, e As EventArgs) Handles AreaArmInfTB.Click
        CalcolaArmaturaInf.Show()
    End Sub

    ''' <summary>
    ''' Reverses the load: it clears the flag, shows the main form and closes each helper form in
    ''' its own Try, so one failure does not stop the rest.
    ''' </summary>
    Private Sub RinforzoSolaio_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        oRinforzoSolaio = False
        Me.Hide()
        MainForm.Show()

        Try
            RinforzoFlessione.Close()
        Catch ex As Exception
        End Try


        Try
            CalcolaArmaturaInf.Close()
        Catch ex As Exception
        End Try

        Try
            CalcolaArmaturaSup.Close()
        Catch ex As Exception
        End Try

        Try
            AnalisiCarichi.Close()
        Catch ex As Exception
        End Try

        ' Clearing oDoc and oWord only drops references. Every running process named WORD is then
        ' asked to close its main window, including instances this program did not start, and Word
        ' may prompt to save.
        Try
            oDoc = Nothing
            oWord = Nothing
            Dim proc() As Process
            proc = Process.GetProcessesByName("WORD")
            For Each p As Process In proc
                p.CloseMainWindow()
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' In automatic mode QSLU is 1.3 Gk1 + 1.5 Gk2 + 1.5 Qk; for example 2, 1 and 2 give 2.6 + 1.5
    ''' + 3.0 = 7,10.
    ''' </summary>
    Private Sub Gk1TB_Validating(sender As Object, e As EventArgs) Handles Gk1TB.Validating


        If AutoQSLU.Checked = True Then
            If Gk2TB.Text <> "" And QkTB.Text <> "" Then
                Gk1TB.Text = Replace(Gk1TB.Text, ".", ",")
                Gk2TB.Text = Replace(Gk2TB.Text, ".", ",")
                QkTB.Text = Replace(QkTB.Text, ".", ",")
                Try
                    QSLUTB.Text = ((Convert.ToDouble(Gk1TB.Text) * 1.3) + (Convert.ToDouble(Gk2TB.Text) * 1.5) + (Convert.ToDouble(QkTB.Text) * 1.5)).ToString("N2")
                Catch ex As Exception
                End Try
            End If
        End If

        ' Any edit hides the previous flexure result and disables the report, so results for old
        ' inputs are not shown or exported.
        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False

    End Sub

    ''' <summary>
    ''' Mirrors Gk1TB_Validating, with the emptiness check applied to the other two fields.
    ''' </summary>
    Private Sub Gk2TB_Validating(sender As Object, e As EventArgs) Handles Gk2TB.Validating

        If AutoQSLU.Checked = True Then
            If Gk1TB.Text <> "" And QkTB.Text <> "" Then
                Gk1TB.Text = Replace(Gk1TB.Text, ".", ",")
                Gk2TB.Text = Replace(Gk2TB.Text, ".", ",")
                QkTB.Text = Replace(QkTB.Text, ".", ",")
                Try
                    QSLUTB.Text = ((Convert.ToDouble(Gk1TB.Text) * 1.3) + (Convert.ToDouble(Gk2TB.Text) * 1.5) + (Convert.ToDouble(QkTB.Text) * 1.5)).ToString("N2")
                Catch ex As Exception
                End Try
            End If
        End If

        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' Checking locks QSLUTB and fills it only when all three loads are present; unchecking clears
    ''' it and returns it to manual entry.
    ''' </summary>
    Private Sub AutoQSLU_CheckedChanged(sender As Object, e As EventArgs) Handles AutoQSLU.CheckedChanged

        If AutoQSLU.Checked = True Then
            QSLUTB.Enabled = False
            If Gk1TB.Text <> "" And Gk2TB.Text <> "" And QkTB.Text <> "" Then
                Gk1TB.Text = Replace(Gk1TB.Text, ".", ",")
                Gk2TB.Text = Replace(Gk2TB.Text, ".", ",")
                QkTB.Text = Replace(QkTB.Text, ".", ",")
                Try
                    QSLUTB.Text = ((Convert.ToDouble(Gk1TB.Text) * 1.3) + (Convert.ToDouble(Gk2TB.Text) * 1.5) + (Convert.ToDouble(QkTB.Text) * 1.5)).ToString("N2")
                Catch ex As Exception
                End Try
            End If
        Else
            If AutoQSLU.Checked = False Then
                QSLUTB.Text = ""
                QSLUTB.Enabled = True
            End If
        End If

        DetailsFlessione.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' Recomputes the derived concrete properties each time the fcm text changes.
    ''' </summary>
    Private Sub fcmTB_TextChanged(sender As Object, e As EventArgs) Handles fcmTB.TextChanged
        Try
            ' Aggiorna ftmTB
            Dim pos As Integer = fcmTB.SelectionStart
            fcmTB.Text = Replace(fcmTB.Text, ".", ",")
            fcmTB.SelectionStart = pos
            Dim fcm As Double = Convert.ToDouble(fcmTB.Text)
            ' ftm = 0.3 fcm^(2/3); fcm 30 gives about 2,90.
            Dim ftm As Double = 0.3 * Math.Pow(fcm, 2 / 3)
            ftmTB.Text = ftm.ToString("N2")

            ' Aggiorna EcmTB
            Dim Ecm As Double = 22000 * Math.Pow(((fcm + 8) / 10), 0.3)
            EcmTB.Text = Replace(Ecm.ToString("N0"), ".", "")
            SEc_Global = Ecm

            ' Aggiorna fcdTB
            Dim fcd As Double = fcm / FC
            fcdTB.Text = fcd.ToString("N2")
            Sfcd_Global = fcd

            SelRinforzo.Enabled = True

            ' When the button already reads Modifica, the optimal length is recalculated with the
            ' new strengths.
            If SelRinforzo.Text = "Modifica" Then
                RinforzoFlessione.CalcoloLunghezzaOttimale()
            End If


            ' These run only if every step above succeeded; invalid text jumps to the empty Catch,
            ' leaving the previous globals and results visible.
            DetailsFlessione.Visible = False
            FlessioneLBL.Visible = False
            RelazioneBT.Enabled = False

        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
