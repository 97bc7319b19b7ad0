' Runs the confinement check of a column wrapped with reinforcement, for a rectangular or circular
' section, and keeps the form's result widgets in step with its inputs. Validated handlers turn
' dots into commas, parse the text and store the value in VariabiliGlobali. The check reads almost
' all its data from those shared fields rather than from the boxes, so a box must be validated, by
' leaving it, before its value counts. The check shows a pass or fail label and enables the
' details and report buttons. TextChanged and shape-change handlers hide those results and disable
' the report, so stale results are never shown against edited inputs.
Partial Public Class RinforzoPilastro
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "VERIFICA PER CONFINAMENTO"
    Private Sub VerConfinBT_Click(sender As Object, e As EventArgs) Handles VerConfinBT.Click
        Try
            ' Each list holds the boxes that must be filled for that shape. CopTB, NsdTB, fcmTB,
            ' fymTB and EsTB are in both lists.
            Dim textBoxesRett() As DevComponents.DotNetBar.Controls.TextBoxX = {BaseConfTB, HConfTB, RCurvConfinTB, CopTB, NsdTB, MsdTB, fcmTB, AreaArmSupTB, AreaArmInfTB, fymTB, EsTB}
            Dim textBoxesCirc() As DevComponents.DotNetBar.Controls.TextBoxX = {DiamTB, CopTB, NsdTB, fcmTB, AslTB, fymTB, EsTB}
            ' Each empty box subtracts 1 and each filled one adds 1, so conta reaches size + 1,
            ' the box count, only when every box is filled. For example, with 11 rectangular boxes
            ' UBound is 10. All filled gives 11, while one empty gives 9. With no shape selected,
            ' size and conta both stay 0 and the check falls to the message branch.
            Dim conta As Integer = 0
            Dim size As Integer
            If GeomSezCB.SelectedItem = "Rettangolare" Then
                size = UBound(textBoxesRett)
                For i = 0 To UBound(textBoxesRett)
                    If String.IsNullOrEmpty(textBoxesRett(i).Text) Then
                        conta = conta - 1
                    Else
                        conta = conta + 1
                    End If
                Next
            ElseIf GeomSezCB.SelectedItem = "Circolare" Then
                size = UBound(textBoxesCirc)
                For i = 0 To UBound(textBoxesCirc)
                    If String.IsNullOrEmpty(textBoxesCirc(i).Text) Then
                        conta = conta - 1
                    Else
                        conta = conta + 1
                    End If
                Next
            End If
            ' The check also needs ModRinfConfin to be visible. If it is hidden, the user gets the
            ' "fill empty fields" message even when every box is filled.
            If conta = size + 1 And ModRinfConfin.Visible = True Then
                '''''''''''''''''''''''''''''variabili verifica
                Dim NsdSLU As Double
                Dim fleff_enhancement As Double
                Dim keff_enhancement As Double
                Dim fcdr As Double
                Dim Ar As Double
                Dim pl_volumetric_ratio As Double
                Dim Asl As Double 'area totale armature longitudinali
                Dim Bmm As Double
                Dim Hmm As Double
                'Verifica secondo NewFib
                If GeomSezCB.SelectedItem = "Rettangolare" Then
                    ' Section sides are scaled by 10, so values entered in cm become mm. Every
                    ' later area and ratio is in mm.
                    Bmm = VariabiliGlobali.PCBase_Global * 10
                    Hmm = VariabiliGlobali.PCH_Global * 10
                    Asl = VariabiliGlobali.PAs1_Global + VariabiliGlobali.PAs2_Global
                Else
                    Asl = VariabiliGlobali.PCAs_Global
                End If

                If GeomSezCB.SelectedItem = "Circolare" Then
                    If VariabiliGlobali.PCContinuo = True Then
                        ' Volumetric ratio of the wrap for a circle, 4·tf·ns/D. A continuous wrap
                        ' uses it as is, and strips multiply it by bf/pf, the covered fraction of
                        ' the height.
                        pl_volumetric_ratio = 4 * VariabiliGlobali.PCtf_Global * VariabiliGlobali.PCns_Global / (VariabiliGlobali.PCDiam_Global * 10)
                    ElseIf VariabiliGlobali.PCContinuo = False Then
                        pl_volumetric_ratio = (4 * VariabiliGlobali.PCtf_Global * VariabiliGlobali.PCns_Global * VariabiliGlobali.PCbf_Global) / (VariabiliGlobali.PCDiam_Global * 10 * VariabiliGlobali.PCpf_Global)
                    End If
                ElseIf GeomSezCB.SelectedItem = "Rettangolare" Then
                    ' The rectangular ratio always applies the strip fraction bf/pf. For a
                    ' continuous wrap it needs bf equal to pf to give 2·tf·ns·(B+H)/(B·H).
                    pl_volumetric_ratio = (2 * VariabiliGlobali.PCtf_Global * VariabiliGlobali.PCns_Global * (Bmm + Hmm) * VariabiliGlobali.PCbf_Global) / (Bmm * Hmm * VariabiliGlobali.PCpf_Global)
                End If
                Dim gamma_s As Double = 1.1
                Dim efi As Double = 1.1
                Dim epsfk As Double 'characteristic value of ultimate strain corresponding to peak stress and ductility class B or C
                Dim fl As Double 'total characteristic value of lateral confining pressure in direction perpendicular to considered dis
                Dim hf As Double
                Dim alphaf As Double
                Dim Kfo As Double 'confinement efficiency coefficient
                Dim Kv As Double
                Dim keff As Double 'section effectiveness coefficient

                ' The design strain is eta·epsfk/1.1, capped at 0.004. For example, eta 0.95 and
                ' epsfk 0.015 give 0.013, which becomes 0.004.
                epsfk = Math.Min(VariabiliGlobali.PCeta_Global * VariabiliGlobali.PCepsfk_Global / efi, 0.004) '0.004 è una modifica nel csmt
                fl = 0.5 * pl_volumetric_ratio * VariabiliGlobali.PCEf_Global * epsfk
                ' hf is the clear gap between strips. It is zero when bf equals pf, and then Kv
                ' becomes 1.
                hf = (VariabiliGlobali.PCpf_Global) - (VariabiliGlobali.PCbf_Global)
                ' The fibre angle is entered in degrees and converted to radians for Math.Tan.
                alphaf = VariabiliGlobali.PCalphaf_Global * Math.PI / (180)
                If GeomSezCB.SelectedItem = "Circolare" Then
                    Kv = Math.Pow(1 - hf / (2 * (VariabiliGlobali.PCDiam_Global * 10)), 2)
                    Kfo = 1
                    ' 1/(1+tan²α) equals cos²α, so fibres at 0° give keff = 1 and larger angles
                    ' reduce it.
                    keff = 1 / (1 + (Math.Tan(alphaf) ^ 2))
                ElseIf GeomSezCB.SelectedItem = "Rettangolare" Then
                    Dim rc As Double = VariabiliGlobali.PCrc_Global * 10
                    Dim Bnetta As Double = Bmm - 2 * rc
                    Dim Hnetta As Double = Hmm - 2 * rc
                    ' Only the core inside the corner rounding counts. For example, B = H = 300 mm
                    ' with rc = 20 mm gives 260 mm net sides and Kfo = 1 − 2·260²/(3·260²) = 1/3.
                    Kfo = 1 - (Bnetta ^ 2 + Hnetta ^ 2) / (3 * Bnetta * Hnetta)
                    keff = 1 / (1 + Math.Tan(alphaf) ^ 2)
                    ' The vertical efficiency uses the smaller side, so the thinner side governs
                    ' the loss from the strip gaps.
                    Kv = Math.Pow(1 - hf / (2 * Math.Min(Bmm, Hmm)), 2)
                End If

                keff_enhancement = Kfo * Kv * keff
                ' keff and fleff are also stored globally, apart from the local variables.
                VariabiliGlobali.PCkeff_Global = keff_enhancement
                fleff_enhancement = keff_enhancement * fl
                VariabiliGlobali.PCfleff_Global = fleff_enhancement
                ' Confined design strength fcd·(1 + 2.6·(fleff/fcd)^(2/3)); 2/3 here is floating
                ' division. For example, fleff/fcd = 0.125 gives 0.125^(2/3) = 0.25, so fcdr =
                ' 1.65·fcd.
                fcdr = (1 + 2.6 * (fleff_enhancement / VariabiliGlobali.Pfcd_Global) ^ (2 / 3)) * VariabiliGlobali.Pfcd_Global


                If GeomSezCB.SelectedItem = "Circolare" Then
                    ' The circle area is stored in cm², so ×100 gives mm² before the steel area is
                    ' subtracted.
                    Ar = VariabiliGlobali.PCCAc_Global * 100 - Asl 'Area di calcestruzzo
                ElseIf GeomSezCB.SelectedItem = "Rettangolare" Then
                    Ar = Bmm * Hmm - Asl 'Area di calcestruzzo
                End If

                ' Resistance is the concrete plus steel contribution, divided by gamma_s = 1.1 and
                ' by 1000.
                NsdSLU = (1 / gamma_s) * (fcdr * Ar + Asl * VariabiliGlobali.Pfyd_Global) / 1000
                ' Parsing can throw here. Any exception in this handler says that the check could
                ' not be run and hides the previous result.
                VariabiliGlobali.PCNsd_Global = Convert.ToDouble(Replace(NsdTB.Text, ".", ","))
                VariabiliGlobali.PCNrd_Global = NsdSLU


                ' A resistance equal to the demand counts as satisfied.
                If VariabiliGlobali.PCNrd_Global >= VariabiliGlobali.PCNsd_Global Then
                    ConfinLBL.Visible = True
                    ConfinLBL.Text = "VERIFICA SODDISFATTA"
                    ConfinLBL.ForeColor = Color.Green
                    ' The label moves left for the longer "NON" text so both messages sit in the
                    ' same area.
                    ConfinLBL.Location = New Point(20, 52)
                Else
                    ConfinLBL.Visible = True
                    ConfinLBL.Text = "VERIFICA NON SODDISFATTA"
                    ConfinLBL.ForeColor = Color.Red
                    ConfinLBL.Location = New Point(8, 52)
                End If


                ' The details button and the report stay available only until a TextChanged or
                ' shape-change handler hides them again.
                DetailsConfinBT.Visible = True
                RelazioneBT.Enabled = True

                ' Intermediate values are written to the console. The "epsfd_rid" line prints the
                ' capped strain epsfk.
                Console.WriteLine("epsfd_rid: " & epsfk)
                Console.WriteLine("eta: " & VariabiliGlobali.PCeta_Global)
                Console.WriteLine("fl: " & fl)
                Console.WriteLine("Ro: " & pl_volumetric_ratio)
                Console.WriteLine("keff " & keff_enhancement)
                Console.WriteLine("fleff: " & fleff_enhancement)
                Console.WriteLine("fccd: " & fcdr)
                Console.WriteLine("Ac: " & Ar)
                Console.WriteLine("Nrd: " & NsdSLU)
            Else
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Focus goes to the first empty box of the current shape's list. When both lists
                ' are full but ModRinfConfin is hidden, no box gets focus.
                If GeomSezCB.SelectedItem = "Rettangolare" Then
                    For i = 0 To UBound(textBoxesRett)
                        If String.IsNullOrEmpty(textBoxesRett(i).Text) Then
                            textBoxesRett(i).Focus()
                            Exit For
                        End If
                    Next
                ElseIf GeomSezCB.SelectedItem = "Circolare" Then
                    For i = 0 To UBound(textBoxesCirc)
                        If String.IsNullOrEmpty(textBoxesCirc(i).Text) Then
                            textBoxesCirc(i).Focus()
                            Exit For
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            ' Hiding the label and buttons here keeps an earlier result from staying on screen
            ' after a failed run.
            ConfinLBL.Visible = False
            DetailsConfinBT.Visible = False
            RelazioneBT.Enabled = False
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            DevComponents.DotNetBar.MessageBoxEx.Show("Impossibile eseguire la verifica. Controllare i dati immessi.", "ATTENZIONE")
        End Try
    End Sub
    ''' <summary>
    ''' The base is stored in both PCBase_Global and Pbase_Global. Text that fails to parse clears
    ''' the box and leaves both fields as they were.
    ''' </summary>
    Private Sub BaseConfTB_Validated(sender As Object, e As EventArgs) Handles BaseConfTB.Validated
        Try
            ' Writing the normalized text back raises BaseConfTB_TextChanged, which hides any
            ' shown results.
            BaseConfTB.Text = Replace(BaseConfTB.Text, ".", ",")
            VariabiliGlobali.PCBase_Global = Convert.ToDouble(BaseConfTB.Text)
            VariabiliGlobali.Pbase_Global = Convert.ToDouble(BaseConfTB.Text)
        Catch ex As Exception
            BaseConfTB.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the base: the height goes to PCH_Global and Ph_Global, and bad text clears
    ''' the box.
    ''' </summary>
    Private Sub HConfTB_Validated(sender As Object, e As EventArgs) Handles HConfTB.Validated
        Try
            HConfTB.Text = Replace(HConfTB.Text, ".", ",")
            VariabiliGlobali.PCH_Global = Convert.ToDouble(HConfTB.Text)
            VariabiliGlobali.Ph_Global = Convert.ToDouble(HConfTB.Text)
        Catch ex As Exception
            HConfTB.Text = ""
        End Try
    End Sub
    Private Sub RCurvConfinTB_Validated(sender As Object, e As EventArgs) Handles RCurvConfinTB.Validated
        Try
            ' Radii under 2 cm are rejected and the box is cleared. Non-numeric text throws in
            ' this comparison and is cleared too.
            If Convert.ToDouble(Replace(RCurvConfinTB.Text, ".", ",")) >= 2 Then
                ' The accepted radius is written back with commas, and the stored value feeds the
                ' net sides in the rectangular check.
                RCurvConfinTB.Text = Replace(RCurvConfinTB.Text, ".", ",")
                VariabiliGlobali.PCrc_Global = Convert.ToDouble(RCurvConfinTB.Text)
            Else
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Il raggio di curvatura non può essere inferiore a 2 cm.", "Attenzione")
                RCurvConfinTB.Text = ""
                RCurvConfinTB.Focus()
            End If
        Catch ex As Exception
            RCurvConfinTB.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if wired elsewhere. It hides only the
    ''' confinement result.
    ''' </summary>
    Private Sub AreaArmLongTB_TextChanged(sender As Object, e As EventArgs)
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
    End Sub
    ''' <summary>
    ''' Any edit to the base invalidates the bending, shear and confinement results, so all are
    ''' hidden and the report is disabled.
    ''' </summary>
    Private Sub BaseConfTB_TextChanged(sender As Object, e As EventArgs) Handles BaseConfTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub
    Private Sub RCurvConfinTB_TextChanged(sender As Object, e As EventArgs) Handles RCurvConfinTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub
    Private Sub HConfTB_TextChanged(sender As Object, e As EventArgs) Handles HConfTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub
#End Region

    ''' <summary>
    ''' The designer stacks each box of the rectangular section on one of the circular section:
    ''' only the chosen shape's boxes and labels are shown, and earlier results are hidden.
    ''' </summary>
    Private Sub GeomSezCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GeomSezCB.SelectedIndexChanged
        ' Any selection other than "Rettangolare", including none, shows the circular set.
        Dim rett As Boolean = GeomSezCB.SelectedItem = "Rettangolare"
        For Each c As Control In {BaseLBL, BaseConfTB, HLBL, HConfTB, cmLBL2, rcLBL, RCurvConfinTB, cmLBL3, ArmCompLBL, AreaArmSupTB, mmLBL1, ArmTesaLBL, AreaArmInfTB, mmLBL2}
            c.Visible = rett
        Next
        For Each c As Control In {DiametroLBL, DiamTB, AreaSezTrLBL, AcTB, AreaMisLBL, AslLBL, AslTB, Aslmm2}
            c.Visible = Not rett
        Next
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' The diameter also fixes the section area PCCAc_Global, which the check scales by 100 for
    ''' mm².
    ''' </summary>
    Private Sub DiamTB_Validated(sender As Object, e As EventArgs) Handles DiamTB.Validated
        Try
            DiamTB.Text = Replace(DiamTB.Text, ".", ",")
            VariabiliGlobali.PCDiam_Global = Convert.ToDouble(DiamTB.Text)
            ' Area of the circle in cm²: π·D²/4.
            VariabiliGlobali.PCCAc_Global = Math.PI * VariabiliGlobali.PCDiam_Global ^ 2 / 4
            ' AcTB only displays the area, with two decimals. The check uses the global, not this
            ' text.
            AcTB.Text = VariabiliGlobali.PCCAc_Global.ToString("N2")
        Catch ex As Exception
            DiamTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Same invalidation as the other geometry boxes.
    ''' </summary>
    Private Sub DiamTB_TextChanged(sender As Object, e As EventArgs) Handles DiamTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    ''' <summary>
    ''' The confinement reinforcement form opens only when the section size and fcm are filled for
    ''' the chosen shape. With no shape selected, nothing happens.
    ''' </summary>
    Private Sub ModRinfConfin_Click(sender As Object, e As EventArgs) Handles ModRinfConfin.Click
        If GeomSezCB.SelectedItem = "Rettangolare" Then
            If BaseConfTB.Text <> "" And fcmTB.Text <> "" Then
                RinforzoConfinamento.Show()
            Else
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Inserire dimensioni della sezione e caratteristiche meccaniche del CLS.", "ATTENZIONE")
            End If
        ElseIf GeomSezCB.SelectedItem = "Circolare" Then
            If DiamTB.Text <> "" And fcmTB.Text <> "" Then
                RinforzoConfinamento.Show()
            Else
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
                DevComponents.DotNetBar.MessageBoxEx.Show("Inserire dimensioni della sezione e caratteristiche meccaniche del CLS.", "ATTENZIONE")
            End If
        End If
    End Sub

    Private Sub AreaArmLongTB_Click(sender As Object, e As EventArgs)
        CalcolaArmaturaLong.Show()
    End Sub

    Private Sub DetailsConfinBT_Click(sender As Object, e As EventArgs) Handles DetailsConfinBT.Click
        DettagliConfinamentoPilastro.Show()
    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Application.Exit closes every open form of the program, not only this one.
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Clicking the box opens the longitudinal steel form instead of only taking focus.
    ''' </summary>
    Private Sub AslTB_Click(sender As Object, e As EventArgs) Handles AslTB.Click
        CalcolaArmaturaLong.Show()
    End Sub

    ''' <summary>
    ''' Unlike the geometry boxes, this one is parsed on every keystroke, with no write-back.
    ''' </summary>
    Private Sub AslTB_TextChanged(sender As Object, e As EventArgs) Handles AslTB.TextChanged
        Try

            ' Text that does not parse, such as an empty box, leaves PCAs_Global unchanged. The
            ' error is swallowed and no message is shown.
            VariabiliGlobali.PCAs_Global = Convert.ToDouble(Replace(AslTB.Text, ".", ","))
        Catch ex As Exception
        End Try

        ' Only the confinement result is hidden here, not the bending or shear ones.
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub NuovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem.Click
        ' Setting the shape first restores the rectangular layout through
        ' GeomSezCB_SelectedIndexChanged before the boxes are cleared.
        GeomSezCB.SelectedItem = "Rettangolare"
        ' Clearing each box raises its TextChanged handler. The Validated handlers do not run, so
        ' only controls are reset here.
        BaseConfTB.Text = ""
        HConfTB.Text = ""
        DiamTB.Text = ""
        AcTB.Text = ""
        RCurvConfinTB.Text = ""
        CopTB.Text = ""
        NsdTB.Text = ""
        MsdTB.Text = ""
        VsdTB.Text = ""
        fcmTB.Text = ""
        ftmTB.Text = ""
        EcmTB.Text = ""
        fcdTB.Text = ""
        AreaArmInfTB.Text = ""
        AreaArmSupTB.Text = ""
        AslTB.Text = ""
        AStaffeTB.Text = ""
        alphaTB.Text = ""
        sTB.Text = ""
        fymTB.Text = ""
        EsTB.Text = ""
        fydTB.Text = ""

        SelRinfFlessione.Checked = False
        SelRinfTaglio.Checked = False
        SelRinfConfin.Checked = False

        DetailsFlessioneBT.Visible = False
        DetailsTaglioBT.Visible = False
        DetailsConfinBT.Visible = False
        FlessioneLBL.Visible = False
        TaglioLBL.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
        ' The three check buttons are disabled. Re-enabling them is left to other handlers.
        FlessioneBT.Enabled = False
        TaglioBT.Enabled = False
        VerConfinBT.Enabled = False

    End Sub
End Class
