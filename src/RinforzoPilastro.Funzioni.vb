' Computes the bending capacity of an FRP-strengthened column section for a trial neutral-axis
' depth xn, under two failure modes: the FRP reaching its design strain (fFRP) or the concrete top
' fibre reaching 0.0035 (fCLS). Both functions read geometry, steel and FRP data from
' VariabiliGlobali and the axial load from NsdTB. Each stores its moment in MrdFRP_Local or
' MrdCLS_Local as a side effect and returns the axial-force residual, so the moment is only
' meaningful for the xn that zeroes that residual. The form handlers set the confidence factor
' PFC_Global and derive the design strengths Pfcd_Global and Pfyd_Global that both functions need.
' The strengthening sub-forms open only once the section data has been entered.
Imports DevComponents.DotNetBar
Partial Public Class RinforzoPilastro
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "FUNZIONE DI ROTTURA C.L.S. E LATO F.R.P. FLESSIONE "

    ''' <summary>
    ''' FRP-side failure: the strain line is fixed by epsf at the bottom fibre h and zero at xn, so
    ''' xn must stay below h, otherwise (h - xn) is zero or negative and the strains become infinite
    ''' or change sign.
    ''' </summary>
    Private Function fFRP(ByVal xn As Double) As Double

        Dim fcd, ffd As Double

        Dim epsf As Double
        Dim eps1, eps2 As Double

        Dim d, h As Double
        Dim c As Double

        Dim fd As Double

        Dim Af As Double

        Dim sigmaf As Double
        Dim sigmas1, sigmas2 As Double

        Dim epsc02 As Double

        ' Partial factor applied only to the FRP term of the moment, not to the FRP force in the
        ' equilibrium residual.
        Dim gammaRd As Double = 1.1

        'larghezza
        Dim b As Double = VariabiliGlobali.Pbase_Global * 10

        'altezza
        h = VariabiliGlobali.Ph_Global * 10

        'distanxa tra il lembo superiore e baricentro ferri sup
        d = Ph_Global * 10 - PCop_Global * 10

        'copriferro
        c = VariabiliGlobali.PCop_Global * 10

        epsc02 = 0

        ' FRP area as the product of PFbf_Global, PFtf_Global and PFns_Global.
        Af = PFbf_Global * PFtf_Global * PFns_Global

        ' Dots become commas before parsing, so "12.5" reads as 12.5 only under a culture whose
        ' decimal separator is a comma; an empty or non-numeric box throws here. The factor 1000
        ' matches the ×10 geometry scaling and the /1000000 on moments (kN to N, cm to mm, N·mm to
        ' kN·m).
        Dim NSd As Double = Convert.ToDouble(Replace(NsdTB.Text, ".", ","))
        Dim N1Sd As Double = NSd * 1000

        fd = VariabiliGlobali.Pfyd_Global / VariabiliGlobali.PEs_Global

        epsf = PFepsfd_Global

        ' Similar triangles from the bottom strain: with h=500, c=40, d=460, xn=200, epsf=0.01
        ' this gives eps1 = 0.01·260/300 ≈ 0.00867 and eps2 = 0.01·160/300 ≈ 0.00533.
        eps1 = (epsf + epsc02) * ((d - xn) / (h - xn))
        eps2 = (epsf + epsc02) * ((xn - c) / (h - xn))

        Dim eps0 As Double = Math.Min(0.0035, (epsf + epsc02) * (xn / (h - xn)))

        fcd = VariabiliGlobali.Pfcd_Global

        ' FRP stress is the elastic value epsf·Ef, capped at PFffk_Global.
        ffd = Math.Min(VariabiliGlobali.PFffk_Global, epsf * PFEf_Global)

        sigmaf = ffd

        ' Elastic-perfectly-plastic steel: with Es=210000 and eps1=0.00867 the elastic value 1820
        ' exceeds any usual fyd, so fyd is used. There is no lower cap, so a negative strain (xn <
        ' c for eps2) gives a negative stress.
        sigmas1 = Math.Min(VariabiliGlobali.Pfyd_Global, eps1 * VariabiliGlobali.PEs_Global)
        sigmas2 = Math.Min(VariabiliGlobali.Pfyd_Global, eps2 * VariabiliGlobali.PEs_Global)

        Dim Mrd_Input, Mrd_k As Double
        Dim Mrd As Double


        ' Up to 0.6·fcd·b·h the section is in equilibrium with N1Sd; above it, the second branch
        ' lets the capacity decline from there.
        If N1Sd <= VariabiliGlobali.Pfcd_Global * b * h * 0.6 Then

            'equilibrio alla traslazione
            Mrd_Input = -N1Sd + (0.8 * xn * b * fcd - VariabiliGlobali.PAs1_Global * sigmas1 + VariabiliGlobali.PAs2_Global * sigmas2 - Af * ffd)

            ' Moment about the tension steel at d: concrete stress block of depth 0.8·xn with arm
            ' d - 0.4·xn, compression steel with arm d - c, FRP with arm c reduced by gammaRd; the
            ' /1000000 converts N·mm to kN·m.
            Mrd = (0.8 * xn * b * fcd * (d - 0.4 * xn) + VariabiliGlobali.PAs2_Global * sigmas2 * (d - c) + Af * sigmaf / gammaRd * c) / 1000000


        ElseIf N1Sd > VariabiliGlobali.Pfcd_Global * b * h * 0.6 Then

            ' Above the threshold only half of N1Sd enters the translation equilibrium.
            Mrd_Input = -0.5 * N1Sd + (0.8 * xn * b * fcd - VariabiliGlobali.PAs1_Global * sigmas1 + VariabiliGlobali.PAs2_Global * sigmas2 - Af * ffd)

            Mrd_k = (0.8 * xn * b * fcd * (d - 0.4 * xn) + VariabiliGlobali.PAs2_Global * sigmas2 * (d - c) + Af * sigmaf / gammaRd * c) / 1000000

            ' Linear reduction of Mrd_k between 0.6·fcd·b·h and fcd·b·h: if fcd·b·h corresponds to
            ' 1000 and N1Sd to 800, Mrd = Mrd_k·(1000 - 800)/400 = 0.5·Mrd_k, and at N1Sd =
            ' fcd·b·h it reaches zero.
            Mrd = Mrd_k / (VariabiliGlobali.Pfcd_Global * b * h - VariabiliGlobali.Pfcd_Global * b * h * 0.6) * (VariabiliGlobali.Pfcd_Global * b * h - N1Sd)

        End If

        ' The moment leaves only through this form field; the return value below is the force
        ' residual.
        MrdFRP_Local = Mrd

        ' Trace of every intermediate quantity for each trial xn, written to the console.
        Console.WriteLine("ROTTURA LATO FRP")
        Console.WriteLine("fcd: " & VariabiliGlobali.Pfcd_Global)
        Console.WriteLine("b: " & b)
        Console.WriteLine("h: " & h)
        Console.WriteLine("d: " & d)
        Console.WriteLine("c: " & c)
        Console.WriteLine("Af: " & Af)
        Console.WriteLine("As1: " & VariabiliGlobali.PAs1_Global)
        Console.WriteLine("AS2: " & VariabiliGlobali.PAs2_Global)
        Console.WriteLine("xn: " & xn)
        Console.WriteLine("epsf: " & epsf)
        Console.WriteLine("eps1: " & eps1)
        Console.WriteLine("eps2: " & eps2)
        Console.WriteLine("sigmaf: " & sigmaf)
        Console.WriteLine("sigmac :" & VariabiliGlobali.Pfcd_Global)
        Console.WriteLine("sigmas1 :" & sigmas1)
        Console.WriteLine("sigmas2 :" & sigmas2)

        Return Mrd_Input

    End Function

    ''' <summary>
    ''' Concrete-side failure: the top-fibre strain is fixed at 0.0035 and the FRP strain follows
    ''' from the same line, capped at PFepsfd_Global. With h=500 and xn=150, 0.0035/150·350 ≈
    ''' 0.00817 is used unless epsfd is smaller. xn = 0 divides by zero.
    ''' </summary>
    Private Function fCLS(ByVal xn As Double) As Double

        Dim fcd As Double

        Dim eps0 As Double

        Dim ffd As Double

        Dim epsf As Double
        Dim eps1, eps2 As Double

        Dim d, h As Double
        Dim c As Double

        Dim fd As Double

        Dim Af As Double

        Dim sigmaf As Double
        Dim sigmas1, sigmas2 As Double

        Dim epsc02 As Double

        Dim Mrd As Double

        Dim gammaRD As Double = 1.1

        'larghezza
        Dim b As Double = VariabiliGlobali.Pbase_Global * 10

        'altezza
        h = VariabiliGlobali.Ph_Global * 10

        'distanza tra il lembo superiore e baricentro ferri sup
        d = Ph_Global * 10 - PCop_Global * 10

        'copriferro
        c = VariabiliGlobali.PCop_Global * 10

        epsc02 = 0

        Af = PFbf_Global * PFtf_Global * PFns_Global

        Dim NSd As Double = Convert.ToDouble(Replace(NsdTB.Text, ".", ","))
        Dim N1Sd As Double = NSd * 1000

        eps0 = 0.0035

        fd = VariabiliGlobali.Pfyd_Global / VariabiliGlobali.PEs_Global

        epsf = Math.Min(VariabiliGlobali.PFepsfd_Global, eps0 / xn * (h - xn))

        ' Strains at the tension steel (d) and compression steel (c) from the same line through
        ' zero at xn.
        eps1 = eps0 / xn * (d - xn)
        eps2 = eps0 / xn * (xn - c)

        fcd = VariabiliGlobali.Pfcd_Global

        ffd = Math.Min(VariabiliGlobali.PFffk_Global, epsf * PFEf_Global)

        sigmaf = ffd

        sigmas1 = Math.Min(VariabiliGlobali.Pfyd_Global, eps1 * VariabiliGlobali.PEs_Global)
        sigmas2 = Math.Min(VariabiliGlobali.Pfyd_Global, eps2 * VariabiliGlobali.PEs_Global)

        'equilibrio alla traslazione
        'equazione non lineare in xn
        'zericare equazione

        fCLS = (0.8 * xn * b * fcd - VariabiliGlobali.PAs1_Global * sigmas1 + VariabiliGlobali.PAs2_Global * sigmas2 - Af * ffd - N1Sd)

        ' fCLS has already been assigned through the function name and is returned at End
        ' Function. The moment uses the same lever arms as fFRP but has no axial-load reduction
        ' branch.
        Mrd = (((0.8 * xn * b * fcd * (d - 0.4 * xn) + VariabiliGlobali.PAs2_Global * sigmas2 * (d - c) + (Af * sigmaf) / gammaRD * c)) / 1000000)

        MrdCLS_Local = Mrd

        Console.WriteLine("ROTTURA LATO CLS")
        Console.WriteLine("b: " & b)
        Console.WriteLine("h: " & h)
        Console.WriteLine("d: " & d)
        Console.WriteLine("c: " & c)
        Console.WriteLine("Af: " & Af)
        Console.WriteLine("As1: " & VariabiliGlobali.PAs1_Global)
        Console.WriteLine("AS2: " & VariabiliGlobali.PAs2_Global)
        Console.WriteLine("xn: " & xn)
        Console.WriteLine("epsf: " & epsf)
        Console.WriteLine("eps1: " & eps1)
        Console.WriteLine("eps2: " & eps2)
        Console.WriteLine("sigmaf: " & sigmaf)
        Console.WriteLine("sigmac :" & VariabiliGlobali.Pfcd_Global)
        Console.WriteLine("sigmas1 :" & sigmas1)
        Console.WriteLine("sigmas2 :" & sigmas2)

    End Function

#End Region

    ''' <summary>
    ''' Marks this form as active, closes the other strengthening forms and ignores any error from
    ''' that, then hides the main form. Setting SelectedItem on LvLConCB raises its
    ''' SelectedIndexChanged handler, which also writes PFC_Global.
    ''' </summary>
    Private Sub RinforzoPilastro_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        VariabiliGlobali.oRinforzoPilastro = True

        Try
            RinforzoSolaio.Close()
        Catch ex As Exception

        End Try
        Try
            RinforzoTrave.Close()
        Catch ex As Exception
        End Try

        MainForm.Hide()

        LvLConCB.Items.Add("LC1")
        LvLConCB.Items.Add("LC2")
        LvLConCB.Items.Add("LC3")

        LvLConCB.SelectedItem = LvLConCB.Items.Item(0)

        GeomSezCB.Items.Add("Rettangolare")
        GeomSezCB.Items.Add("Circolare")

        GeomSezCB.SelectedItem = GeomSezCB.Items.Item(0)

        VariabiliGlobali.PFC_Global = 1.35


    End Sub


    ''' <summary>
    ''' Maps the knowledge level to the confidence factor (LC1 1.35, LC2 1.2, LC3 1.0), then
    ''' recomputes every strength derived from it, so changing the level keeps fcd and fyd
    ''' consistent.
    ''' </summary>
    Private Sub LvLConCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LvLConCB.SelectedIndexChanged

        'calcolo fattore di confidenza

        If LvLConCB.SelectedItem = "LC1" Then
            VariabiliGlobali.PFC_Global = 1.35
        ElseIf LvLConCB.SelectedItem = "LC2" Then
            VariabiliGlobali.PFC_Global = 1.2
        ElseIf LvLConCB.SelectedItem = "LC3" Then
            VariabiliGlobali.PFC_Global = 1.0
        End If

        ' Any parse error is swallowed, so values assigned before the failure stay updated and
        ' later ones keep their previous values.
        Try

            If fcmTB.Text <> "" Then

                fcmTB.Text = Replace(fcmTB.Text, ".", ",")
                Dim fcm As Double = Convert.ToDouble(fcmTB.Text)

                Dim ftm As Double = 0.3 * fcm ^ (2 / 3)
                ftmTB.Text = ftm.ToString("N2")

                ' For fcm=30 this gives ftm = 0.3·30^(2/3) ≈ 2.90, Ecm = 22000·3.8^0.3 ≈ 32837 and
                ' fcd = 30/1.35 ≈ 22.22 under LC1.
                Dim Ecm As Double = 22000 * ((fcm + 8) / 10) ^ (0.3)
                EcmTB.Text = Ecm.ToString("N0")
                VariabiliGlobali.PEc_Global = Ecm


                Dim fcd As Double = fcm / VariabiliGlobali.PFC_Global
                fcdTB.Text = fcd.ToString("N2")
                VariabiliGlobali.Pfcd_Global = fcd

                ' The flexure sub-form depends on Pfcd_Global, so its optimal length is recomputed
                ' while it is visible.
                If ModRinfFlessione.Visible = True Then
                    RinforzoFlessione.CalcoloLunghezzaOttimale()
                End If
            End If

            If fymTB.Text <> "" Then
                'calcolo fyd
                fymTB.Text = Replace(fymTB.Text, ".", ",")
                Dim fym As Double = Convert.ToDouble(fymTB.Text)
                Dim fyd As Double = fym / VariabiliGlobali.PFC_Global
                fydTB.Text = fyd.ToString("N2")
                VariabiliGlobali.Pfyd_Global = fyd
            End If

        Catch ex As Exception

        End Try

        ' Earlier results were computed with the old factor, so their detail buttons and labels
        ' are hidden.
        FattConfTB.Text = VariabiliGlobali.PFC_Global.ToString("N2")

        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the confinement form only if the section size for the chosen geometry and fcm are
    ''' filled in. Otherwise it warns and unchecks the box, which raises this handler again and runs
    ''' the Else branch. A geometry other than the two listed does nothing.
    ''' </summary>
    Private Sub SelRinfConfin_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SelRinfConfin.CheckedChanged
        If SelRinfConfin.Checked = True Then
            If GeomSezCB.SelectedItem = "Rettangolare" Then
                If BaseConfTB.Text <> "" And fcmTB.Text <> "" Then
                    VariabiliGlobali.oRinforzoPilastro = True
                    ModRinfConfin.Enabled = True

                    RinforzoConfinamento.Show()

                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche del pilastro.", "ATTENZIONE")
                    SelRinfConfin.Checked = False
                End If
            ElseIf GeomSezCB.SelectedItem = "Circolare" Then
                If DiamTB.Text <> "" And fcmTB.Text <> "" Then
                    VariabiliGlobali.oRinforzoPilastro = True
                    ModRinfConfin.Enabled = True


                    RinforzoConfinamento.Show()

                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche del pilastro.", "ATTENZIONE")
                    SelRinfConfin.Checked = False
                End If
            End If
        Else
            ' Returns the checkbox to its resting position and disables the confinement
            ' verification.
            SelRinfConfin.Location = New System.Drawing.Point(64, 70)
            ModRinfConfin.Visible = False
            ConfinLBL.Visible = False
            VerConfinBT.Enabled = False
            DetailsConfinBT.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Same gate as the confinement handler, here for the flexure form. An unchecked box resets its
    ''' position to (64, 10) and disables the flexure button.
    ''' </summary>
    Private Sub SelRinfFlessione_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SelRinfFlessione.CheckedChanged
        If SelRinfFlessione.Checked = True Then
            If GeomSezCB.SelectedItem = "Rettangolare" Then
                If BaseConfTB.Text <> "" And fcmTB.Text <> "" Then
                    VariabiliGlobali.oRinforzoPilastro = True
                    ModRinfFlessione.Enabled = True

                    RinforzoFlessione.Show()

                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche del pilastro.", "ATTENZIONE")
                    SelRinfFlessione.Checked = False
                End If
            ElseIf GeomSezCB.SelectedItem = "Circolare" Then
                If DiamTB.Text <> "" And fcmTB.Text <> "" Then
                    VariabiliGlobali.oRinforzoPilastro = True
                    ModRinfFlessione.Enabled = True

                    RinforzoFlessione.Show()

                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche del pilastro.", "ATTENZIONE")
                    SelRinfFlessione.Checked = False
                End If
            End If
        Else
            SelRinfFlessione.Location = New System.Drawing.Point(64, 10)
            ModRinfFlessione.Visible = False
            FlessioneLBL.Visible = False
            FlessioneBT.Enabled = False
            DetailsFlessioneBT.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' Same gate for the shear form. When unchecked, its box returns to (64, 40) and TaglioBT is
    ''' disabled.
    ''' </summary>
    Private Sub SelRinfTaglio_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SelRinfTaglio.CheckedChanged
        If SelRinfTaglio.Checked = True Then
            If GeomSezCB.SelectedItem = "Rettangolare" Then
                If BaseConfTB.Text <> "" And fcmTB.Text <> "" Then
                    VariabiliGlobali.oRinforzoPilastro = True
                    ModRinfTaglio.Enabled = True

                    RinforzoTaglio.Show()

                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche del pilastro.", "ATTENZIONE")
                    SelRinfTaglio.Checked = False
                End If
            ElseIf GeomSezCB.SelectedItem = "Circolare" Then
                If DiamTB.Text <> "" And fcmTB.Text <> "" Then
                    VariabiliGlobali.oRinforzoPilastro = True
                    ModRinfTaglio.Enabled = True

                    RinforzoTaglio.Show()

                Else
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.Show("E' necessario inserire prima le caratteristiche geometriche e meccaniche del pilastro.", "ATTENZIONE")
                    SelRinfTaglio.Checked = False
                End If
            End If
        Else
            SelRinfTaglio.Location = New System.Drawing.Point(64, 40)
            TaglioBT.Enabled = False
            ModRinfTaglio.Visible = False
            TaglioLBL.Visible = False
            DetailsTaglioBT.Visible = False
        End If
    End Sub

End Class
