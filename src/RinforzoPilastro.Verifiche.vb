' Handles the input boxes and check buttons of the column-strengthening form. The Validated
' handlers turn dots into commas, parse the text and copy the number into a VariabiliGlobali
' field. TextChanged handlers hide the flexure, shear or confinement verdicts and disable the
' report button when a box's text changes. The concrete and steel strength boxes work out their
' design values while the user types. FlessioneBT_Click and TaglioBT_Click first check that every
' required box is filled, then read those globals, compute a resisting moment or shear and show a
' green or red verdict with a details button; closing the form clears the open flag, brings back
' MainForm and closes the helper forms.
Imports System.Math
Imports DevComponents.DotNetBar

Partial Public Class RinforzoPilastro
    Inherits Office2007Form

    Private Sub NsdTB_Validated(sender As Object, e As EventArgs) Handles NsdTB.Validated
        Try
            NsdTB.Text = Replace(NsdTB.Text, ".", ",")
            VariabiliGlobali.PNsd_Global = Convert.ToDouble(NsdTB.Text)
        Catch ex As Exception
            NsdTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as NsdTB_Validated: on bad input the box is cleared and PMsd_Global is left as
    ''' it was.
    ''' </summary>
    Private Sub MsdTB_Validated(sender As Object, e As EventArgs) Handles MsdTB.Validated
        Try
            MsdTB.Text = Replace(MsdTB.Text, ".", ",")
            VariabiliGlobali.PMsd_Global = Convert.ToDouble(MsdTB.Text)
        Catch ex As Exception
            MsdTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the acting shear; a failed parse clears the box and leaves PVsd_Global
    ''' unchanged.
    ''' </summary>
    Private Sub VsdTB_Validated(sender As Object, e As EventArgs) Handles VsdTB.Validated
        Try
            VsdTB.Text = Replace(VsdTB.Text, ".", ",")
            VariabiliGlobali.PVsd_Global = Convert.ToDouble(VsdTB.Text)
        Catch ex As Exception
            VsdTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Cover goes to PCop_Global; TaglioBT_Click later multiplies it by 10 to get the effective
    ''' depth.
    ''' </summary>
    Private Sub CopTB_Validated(sender As Object, e As EventArgs) Handles CopTB.Validated
        Try
            CopTB.Text = Replace(CopTB.Text, ".", ",")
            VariabiliGlobali.PCop_Global = Convert.ToDouble(CopTB.Text)
        Catch ex As Exception
            CopTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Stores fcm and also the tensile value that fcmTB_TextChanged wrote into ftmTB. If the second
    ''' parse is the one that fails, Pfcm_Global already holds the new value while fcmTB is cleared.
    ''' </summary>
    Private Sub fcmTB_Validated(sender As Object, e As EventArgs) Handles fcmTB.Validated
        Try
            fcmTB.Text = Replace(fcmTB.Text, ".", ",")
            VariabiliGlobali.Pfcm_Global = Convert.ToDouble(fcmTB.Text)
            VariabiliGlobali.Pfctm_Global = Convert.ToDouble(ftmTB.Text)
        Catch ex As Exception
            fcmTB.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Derives the concrete values on each keystroke, before Validated stores fcm. With 27: fctm =
    ''' 0.3·27^(2/3) = 0.3·9 = 2.70; Ecm = 22000·(35/10)^0.3 ≈ 22000·1.456 ≈ 32,036; with PFC_Global
    ''' = 1.5, fcd = 18.00.
    ''' </summary>
    Private Sub fcmTB_TextChanged(sender As Object, e As EventArgs) Handles fcmTB.TextChanged
        Try
            Dim fcm As Double = Convert.ToDouble(Replace(fcmTB.Text, ".", ","))
            Dim fctm As Double = 0.3 * Pow(fcm, 2 / 3)
            ftmTB.Text = fctm.ToString("N2")
            Dim Ecm As Double = 22000 * Pow((fcm + 8) / 10, 0.3)
            EcmTB.Text = Ecm.ToString("N0")
            VariabiliGlobali.PEc_Global = Ecm
            Dim fcd As Double = fcm / VariabiliGlobali.PFC_Global
            fcdTB.Text = fcd.ToString("N2")
            VariabiliGlobali.Pfcd_Global = fcd
            ' RinforzoFlessione recomputes its optimal length only while the flexure button is
            ' shown.
            If ModRinfFlessione.Visible Then RinforzoFlessione.CalcoloLunghezzaOttimale()
        Catch ex As Exception
        End Try
        ' A separate Try hides the verdicts even when the text is not yet a number, for instance
        ' while the box is empty or half typed.
        Try
            DetailsFlessioneBT.Visible = False
            FlessioneLBL.Visible = False
            DetailsTaglioBT.Visible = False
            TaglioLBL.Visible = False
            DetailsConfinBT.Visible = False
            ConfinLBL.Visible = False
            RelazioneBT.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' fyd = fym / PFC_Global is shown and stored as the user types; for example, 450 with 1.15
    ''' gives 391.30. Text that does not parse leaves Pfyd_Global as it was.
    ''' </summary>
    Private Sub fymTB_TextChanged(sender As Object, e As EventArgs) Handles fymTB.TextChanged
        Try
            Dim fym As Double = Convert.ToDouble(Replace(fymTB.Text, ".", ","))
            Dim fyd As Double = fym / VariabiliGlobali.PFC_Global
            fydTB.Text = fyd.ToString("N2")
            VariabiliGlobali.Pfyd_Global = fyd
        Catch ex As Exception
        End Try
        Try
            DetailsFlessioneBT.Visible = False
            FlessioneLBL.Visible = False
            DetailsTaglioBT.Visible = False
            TaglioLBL.Visible = False
            DetailsConfinBT.Visible = False
            ConfinLBL.Visible = False
            RelazioneBT.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EsTB_TextChanged(sender As Object, e As EventArgs) Handles EsTB.TextChanged
        Try
            ' Assigning Text moves the caret to the start, so its position is saved and restored.
            ' The dot-to-comma swap keeps the length the same, so the saved index stays inside the
            ' text.
            Dim pos As Integer = EsTB.SelectionStart
            EsTB.Text = Replace(EsTB.Text, ".", ",")
            EsTB.SelectionStart = pos
            VariabiliGlobali.PEs_Global = Convert.ToDouble(EsTB.Text)
        Catch ex As Exception
        End Try
        ' These lines sit outside the Try, so the verdicts are reset whether or not the value
        ' parsed.
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub AreaArmSupTB_Click(sender As Object, e As EventArgs) Handles AreaArmSupTB.Click
        CalcolaArmaturaSup.Show()
    End Sub

    Private Sub AreaArmInfTB_Click(sender As Object, e As EventArgs) Handles AreaArmInfTB.Click
        CalcolaArmaturaInf.Show()
    End Sub

    ''' <summary>
    ''' Clears the open flag and shows MainForm again. Each helper form is closed in its own Try, so
    ''' one failing Close does not skip the others; oDoc and oWord are set to Nothing last.
    ''' </summary>
    Private Sub RinforzoPilastro_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        VariabiliGlobali.oRinforzoPilastro = False
        Me.Hide()
        MainForm.Show()
        Try
            RinforzoFlessione.Close()
        Catch ex As Exception
        End Try
        Try
            RinforzoTaglio.Close()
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
            CalcolaArmaturaLong.Close()
        Catch ex As Exception
        End Try
        Try
            RinforzoConfinamento.Close()
        Catch ex As Exception
        End Try
        oDoc = Nothing
        oWord = Nothing
    End Sub

    ''' <summary>
    ''' Takes the same return path as the Closed handler, but it only hides this form. It closes
    ''' four helpers and leaves CalcolaArmaturaLong and RinforzoConfinamento as they are.
    ''' </summary>
    Private Sub CambiaElementoDaRinforzareToolStripMenuItem_Click(sender As Object, e As EventArgs)
        VariabiliGlobali.oRinforzoPilastro = False
        Me.Hide()
        MainForm.Show()
        Try
            RinforzoFlessione.Close()
        Catch ex As Exception
        End Try
        Try
            RinforzoTaglio.Close()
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
    End Sub

#Region "ZONA CLICK PULSANTI MENU' A TENDINA"

    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiServizioToolStripMenuItem.Click

        ToS.Show()

    End Sub

    Private Sub InformazioniSuPritaTraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuPritaTraToolStripMenuItem.Click

        Info.Show()

    End Sub

#End Region

    ''' <summary>
    ''' Opens the flexure strengthening form only when fcm and the size box for the selected shape
    ''' are filled. With any other selection in GeomSezCB nothing happens.
    ''' </summary>
    Private Sub ModRinfFlessione_Click(sender As Object, e As EventArgs) Handles ModRinfFlessione.Click
        If GeomSezCB.SelectedItem = "Rettangolare" Then
            If BaseConfTB.Text <> "" And fcmTB.Text <> "" Then
                RinforzoFlessione.Show()
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Inserire dimensioni della sezione e caratteristiche meccaniche del CLS.", "ATTENZIONE")
            End If
        ElseIf GeomSezCB.SelectedItem = "Circolare" Then
            If DiamTB.Text <> "" And fcmTB.Text <> "" Then
                RinforzoFlessione.Show()
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Inserire dimensioni della sezione e caratteristiche meccaniche del CLS.", "ATTENZIONE")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens RinforzoTaglio once BaseConfTB and fcmTB both hold text; otherwise it shows the same
    ''' warning as the flexure button.
    ''' </summary>
    Private Sub ModRinfTaglio_Click(sender As Object, e As EventArgs) Handles ModRinfTaglio.Click
        If BaseConfTB.Text <> "" And fcmTB.Text <> "" Then
            RinforzoTaglio.Show()
        Else
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Inserire dimensioni della sezione e caratteristiche meccaniche del CLS.", "ATTENZIONE")
        End If
    End Sub

    ''' <summary>
    ''' Flexure check: confirms every box is filled, then tests the axial load against the section's
    ''' compressive capacity. Next it works out the FRP design strain and runs two root searches.
    ''' Finally it takes the resisting moment from MrdFRP_Local and MrdCLS_Local and compares it
    ''' with the acting moment.
    ''' </summary>
    Private Sub FlessioneBT_Click(sender As Object, e As EventArgs) Handles FlessioneBT.Click
        Dim campiRett, campiCirc As Array
        Dim contatore, nCampi As Integer
        Dim gammaFd, gammaRd, ffdd, ffddRid As Double
        Dim epsfdd
        Dim kq, kG2, ffdd2, epsfd As Double
        Try
            campiRett = New DevComponents.DotNetBar.Controls.TextBoxX() {BaseConfTB, HConfTB, RCurvConfinTB, CopTB, NsdTB, MsdTB, fcmTB, AreaArmSupTB, AreaArmInfTB, fymTB, EsTB}
            campiCirc = New DevComponents.DotNetBar.Controls.TextBoxX() {DiamTB, CopTB, NsdTB, MsdTB, fcmTB, AslTB, fymTB, EsTB}
            ' The counter adds 1 for each filled box and subtracts 1 for each empty one. It
            ' reaches nCampi + 1, the box count since UBound is the last index, only when every
            ' box is filled; 11 rectangular boxes with one empty give 9.
            contatore = 0
            If GeomSezCB.SelectedItem = "Rettangolare" Then
                nCampi = UBound(campiRett)
                For i As Integer = 0 To UBound(campiRett)
                    If String.IsNullOrEmpty(campiRett(i).Text) Then
                        contatore = contatore - 1
                    Else
                        contatore = contatore + 1
                    End If
                Next
            ElseIf GeomSezCB.SelectedItem = "Circolare" Then
                nCampi = UBound(campiCirc)
                For i As Integer = 0 To UBound(campiCirc)
                    If String.IsNullOrEmpty(campiCirc(i).Text) Then
                        contatore = contatore - 1
                    Else
                        contatore = contatore + 1
                    End If
                Next
            End If
            Console.WriteLine(contatore)
            ' With no shape selected, nCampi and the counter both stay 0, so 0 = 1 fails and the
            ' empty-fields message shows.
            If contatore = nCampi + 1 And ModRinfFlessione.Visible Then
                ' Example: NsdTB 1500 gives 1,500,000. With fcd 18, base 30 and height 40, the
                ' right side is 18·300·400 = 2,160,000, so the check goes on.
                If Convert.ToDouble(NsdTB.Text) * 1000 <= VariabiliGlobali.Pfcd_Global * (VariabiliGlobali.Pbase_Global * 10) * (VariabiliGlobali.Ph_Global * 10) Then
                    If GeomSezCB.SelectedItem = "Rettangolare" Then
                        gammaFd = 1.1
                        gammaRd = 1.1
                        MsdTB.Text = Replace(MsdTB.Text, ".", ",")
                        VariabiliGlobali.PFMsd_Global = Convert.ToDouble(MsdTB.Text)
                        ffdd = 1 / gammaFd * Sqrt(2 * VariabiliGlobali.PFEf_Global * VariabiliGlobali.PFGFD_Global / VariabiliGlobali.PFtf_Global)
                        ' Scales ffdd by (lb/led)·(2 − lb/led), which is 1 when lb = led and 0.75
                        ' when lb is half of led.
                        ffddRid = ffdd * (VariabiliGlobali.PFlb_Global / VariabiliGlobali.PFled_Global) * (2 - VariabiliGlobali.PFlb_Global / VariabiliGlobali.PFled_Global)
                        kq = 1.25
                        kG2 = 0.1
                        ' ffdd2 = kq/γFd · √(Ef/tf · 2·kb·kG2/PFC · √(fcm·fctm)), with kq = 1.25
                        ' and kG2 = 0.1. Dividing it by Ef on the next line turns it into a
                        ' strain.
                        ffdd2 = kq / gammaFd * Sqrt(VariabiliGlobali.PFEf_Global / VariabiliGlobali.PFtf_Global * (2 * VariabiliGlobali.PFkb_Global * kG2 / VariabiliGlobali.PFC_Global) * Sqrt(VariabiliGlobali.Pfcm_Global * VariabiliGlobali.Pfctm_Global))
                        epsfdd = ffdd2 / VariabiliGlobali.PFEf_Global
                        ' The design strain is the smaller of eta·epsfk/1.1 and ffdd2/Ef. It is
                        ' stored in PFepsfd_Global before either root search runs.
                        epsfd = Min(VariabiliGlobali.PFeta_Global * VariabiliGlobali.PFepsfk_Global / gammaFd, CDbl(epsfdd))
                        VariabiliGlobali.PFepsfd_Global = epsfd
                        Console.WriteLine("ffdd:" & ffdd)
                        Dim f1FRP, f2FRP, x1FRP, x2FRP, f1CLS, f2CLS, x1CLS, x2CLS, iterFRP, iterCLS As Double
                        Dim hSez As Double = VariabiliGlobali.Ph_Global * 10
                        ' Regula falsi with the left end fixed: each pass draws the line from (x1,
                        ' f1) to the latest (x2, f2) and moves x2 to where it crosses zero. For
                        ' f(x) = x − 50 on [0, 399], f1 = −50 and f2 = 349, so x2 = 0 −
                        ' 399/399·(−50) = 50 and the loop stops at once.
                        x1FRP = 0
                        x2FRP = hSez - 1
                        f1FRP = fFRP(x1FRP)
                        f2FRP = fFRP(x2FRP)
                        iterFRP = 0
                        ' Without a sign change between the two ends the search is skipped and
                        ' x2FRP stays at hSez − 1.
                        If f1FRP * f2FRP < 0 Then
                            Do
                                x2FRP = x1FRP - (x2FRP - x1FRP) / (f2FRP - f1FRP) * f1FRP
                                f2FRP = fFRP(x2FRP)
                                iterFRP += 1
                                ' Stops after 10,001 passes if the 0.05 tolerance is never
                                ' reached, keeping the last x2FRP.
                                If iterFRP > 10000 Then
                                    Exit Do
                                End If
                            Loop Until Abs(f2FRP) <= 0.05
                        End If
                        ' The concrete search works the same way on fCLS, but it runs from 0.1 up
                        ' to the full depth.
                        x1CLS = 0.1
                        x2CLS = hSez
                        f1CLS = fCLS(x1CLS)
                        f2CLS = fCLS(x2CLS)
                        iterCLS = 0
                        If f1CLS * f2CLS < 0 Then
                            Do
                                x2CLS = x1CLS - (x2CLS - x1CLS) / (f2CLS - f1CLS) * f1CLS
                                f2CLS = fCLS(x2CLS)
                                iterCLS += 1
                                If iterCLS > 10000 Then
                                    Exit Do
                                End If
                            Loop Until Abs(f2CLS) <= 0.05
                        End If
                        ' A NaN concrete moment is ignored and the FRP moment is used alone.
                        ' Otherwise the smaller moment governs, and a negative result is then
                        ' floored to 0.
                        If Not Double.IsNaN(MrdCLS_Local) Then
                            VariabiliGlobali.PFMrd_Global = Min(MrdFRP_Local, MrdCLS_Local)
                        Else
                            VariabiliGlobali.PFMrd_Global = MrdFRP_Local
                        End If
                        If VariabiliGlobali.PFMrd_Global < 0 Then VariabiliGlobali.PFMrd_Global = 0
                        DetailsFlessioneBT.Visible = True
                        RelazioneBT.Enabled = True
                        ' The check passes when the acting moment does not exceed the resisting
                        ' one. The longer failure text starts further left, at x = 7 instead of
                        ' 22.
                        If VariabiliGlobali.PFMsd_Global <= VariabiliGlobali.PFMrd_Global Then
                            FlessioneLBL.Visible = True
                            FlessioneLBL.Text = "VERIFICA SODDISFATTA"
                            FlessioneLBL.ForeColor = Color.Green
                            FlessioneLBL.Location = New Point(22, 51)
                        ElseIf VariabiliGlobali.PFMsd_Global > VariabiliGlobali.PFMrd_Global Then
                            FlessioneLBL.Visible = True
                            FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
                            FlessioneLBL.ForeColor = Color.Red
                            FlessioneLBL.Location = New Point(7, 51)
                        End If
                        Console.WriteLine("MrdFRP: " & MrdFRP_Local)
                        Console.WriteLine("MrdCLS: " & MrdCLS_Local)
                        Console.WriteLine("Mrd: " & VariabiliGlobali.PFMrd_Global)
                        DetailsFlessioneBT.Visible = True
                    End If
                Else
                    ' This branch is reached when the axial load exceeds the section's compressive
                    ' capacity; no flexure values are computed.
                    MessageBoxEx.ButtonsDividerVisible = False
                    MessageBoxEx.EnableGlass = False
                    MessageBoxEx.Show("Raggiunta crisi per sforzo normale", "ATTENZIONE")
                End If
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                ' Gives focus to the first empty box in campiRett order.
                For i As Integer = 0 To UBound(campiRett)
                    If String.IsNullOrEmpty(campiRett(i).Text) Then
                        campiRett(i).Focus()
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any exception raised during the check ends here, for example a parse failure on
            ' NsdTB or MsdTB. Labels already changed earlier in the same attempt keep their new
            ' state.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile eseguire la verifica. Controllare i dati immessi.", "ATTENZIONE")
        End Try
    End Sub

    Private Sub AreaArmSupTB_Validated(sender As Object, e As EventArgs) Handles AreaArmSupTB.Validated
        Try
            ' Top reinforcement area goes to PAs2_Global; a failed parse clears the box.
            AreaArmSupTB.Text = Replace(AreaArmSupTB.Text, ".", ",")
            VariabiliGlobali.PAs2_Global = Convert.ToDouble(AreaArmSupTB.Text)
        Catch ex As Exception
            AreaArmSupTB.Text = ""
        End Try
    End Sub

    Private Sub AslTB_Validated(sender As Object, e As EventArgs) Handles AslTB.Validated
        Try
            ' This area is the one the circular list in FlessioneBT_Click requires; it is stored
            ' in PCAs_Global.
            AslTB.Text = Replace(AslTB.Text, ".", ",")
            VariabiliGlobali.PCAs_Global = Convert.ToDouble(AslTB.Text)
        Catch ex As Exception
            AslTB.Text = ""
        End Try
    End Sub

    Private Sub AreaArmInfTB_Validated(sender As Object, e As EventArgs) Handles AreaArmInfTB.Validated
        Try
            ' Bottom reinforcement area goes to PAs1_Global; a failed parse clears the box.
            AreaArmInfTB.Text = Replace(AreaArmInfTB.Text, ".", ",")
            VariabiliGlobali.PAs1_Global = Convert.ToDouble(AreaArmInfTB.Text)
        Catch ex As Exception
            AreaArmInfTB.Text = ""
        End Try
    End Sub

    Private Sub AreaArmTrasvTB_TextChanged(sender As Object, e As EventArgs) Handles AStaffeTB.TextChanged
        Try
            ' Changing the stirrup area hides only the shear verdict and disables the report.
            DetailsTaglioBT.Visible = False
            TaglioLBL.Visible = False
            RelazioneBT.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AreaArmTrasvTB_Validated(sender As Object, e As EventArgs) Handles AStaffeTB.Validated
        Try
            AStaffeTB.Text = Replace(AStaffeTB.Text, ".", ",")
            ' CDbl also parses with the current culture, so the comma replacement matters here as
            ' well.
            VariabiliGlobali.PTAs_Global = CDbl(AStaffeTB.Text)
        Catch ex As Exception
            AStaffeTB.Text = ""
        End Try
    End Sub

    Private Sub alphaTB_TextChanged(sender As Object, e As EventArgs) Handles alphaTB.TextChanged
        Try
            ' The stirrup angle enters TaglioBT_Click only, so only the shear verdict is hidden.
            DetailsTaglioBT.Visible = False
            TaglioLBL.Visible = False
            RelazioneBT.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub alphaTB_Validated(sender As Object, e As EventArgs) Handles alphaTB.Validated
        Try
            alphaTB.Text = Replace(alphaTB.Text, ".", ",")
            VariabiliGlobali.PTalpha_Global = Convert.ToDouble(alphaTB.Text)
        Catch ex As Exception
            alphaTB.Text = ""
        End Try
    End Sub

    Private Sub sTB_TextChanged(sender As Object, e As EventArgs) Handles sTB.TextChanged
        Try
            ' Changing the spacing invalidates only the shear result, which TaglioBT_Click
            ' computes from sTB.
            DetailsTaglioBT.Visible = False
            TaglioLBL.Visible = False
            RelazioneBT.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub sTB_Validated(sender As Object, e As EventArgs) Handles sTB.Validated
        Try
            sTB.Text = Replace(sTB.Text, ".", ",")
            VariabiliGlobali.PTs_Global = Convert.ToDouble(sTB.Text)
        Catch ex As Exception
            sTB.Text = ""
        End Try
    End Sub

    ''' <summary>The axial load enters all three checks, so each verdict is hidden.</summary>
    Private Sub NsdTB_TextChanged(sender As Object, e As EventArgs) Handles NsdTB.TextChanged
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        DetailsConfinBT.Visible = False
        ConfinLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub MsdTB_TextChanged(sender As Object, e As EventArgs) Handles MsdTB.TextChanged
        ' FlessioneBT_Click reads MsdTB and TaglioBT_Click does not, so only the flexure verdict
        ' is hidden.
        DetailsFlessioneBT.Visible = False
        FlessioneLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub VsdTB_TextChanged(sender As Object, e As EventArgs) Handles VsdTB.TextChanged
        ' VsdTB appears only in the shear box lists, so only that verdict is hidden.
        DetailsTaglioBT.Visible = False
        TaglioLBL.Visible = False
        RelazioneBT.Enabled = False
    End Sub

    Private Sub DetailsFlessioneBT_Click(sender As Object, e As EventArgs) Handles DetailsFlessioneBT.Click
        DettagliFlessionePilastro.Show()
    End Sub

    Private Sub DetailsTaglioBT_Click(sender As Object, e As EventArgs) Handles DetailsTaglioBT.Click
        DettagliTaglioPilastro.Show()
    End Sub

    ''' <summary>
    ''' Shear check: every box of the chosen shape filled and the shear wrap chosen, else the
    ''' "Compilare i campi vuoti." message and focus on the first empty box. VRd comes from
    ''' CalcoliFRP.TaglioResistente (NTC 2008 §4.1.2.1.3.2, CNR-DT 200 R1/2013 §4.3.3), which
    ''' the beam's check shares.
    ''' </summary>
    Private Sub TaglioBT_Click(sender As Object, e As EventArgs) Handles TaglioBT.Click
        Try
            Dim campiRett() As DevComponents.DotNetBar.Controls.TextBoxX = {BaseConfTB, HConfTB, RCurvConfinTB, CopTB, NsdTB, VsdTB, fcmTB, AStaffeTB, alphaTB, sTB, fymTB, EsTB}
            Dim campiCirc() As DevComponents.DotNetBar.Controls.TextBoxX = {DiamTB, CopTB, NsdTB, VsdTB, fcmTB, AStaffeTB, alphaTB, sTB, fymTB, EsTB}
            Dim circolare As Boolean = GeomSezCB.SelectedItem = "Circolare"
            ' FirstOrDefault returns the first blank box in array order, or Nothing if all are
            ' filled. With no shape selected, circolare is False and the rectangular list is used.
            Dim vuoto = If(circolare, campiCirc, campiRett).FirstOrDefault(Function(c) c.Text = "")
            ' If every box is filled but ModRinfTaglio is hidden, the empty-fields message still
            ' shows and nothing gets focus.
            If vuoto Is Nothing And ModRinfTaglio.Visible Then
                VsdTB.Text = Replace(VsdTB.Text, ".", ",")
                VariabiliGlobali.PTVsd_Global = Convert.ToDouble(VsdTB.Text)
                Dim N As Double = Convert.ToDouble(Replace(NsdTB.Text, ".", ","))
                ' Sizes in cm × 10 = mm. A circle takes its diameter as width and depth, and a
                ' wrap round it the corner radius D/2 (φR = 1).
                Dim b, h, rc As Double
                If circolare Then
                    b = VariabiliGlobali.PCDiam_Global * 10
                    h = b
                    rc = b / 2
                Else
                    b = VariabiliGlobali.Pbase_Global * 10
                    h = VariabiliGlobali.Ph_Global * 10
                    rc = VariabiliGlobali.PCrc_Global * 10
                End If
                ' For a 40 cm depth with 3 cm cover, d = 400 − 30 = 370.
                Dim d As Double = h - VariabiliGlobali.PCop_Global * 10
                ' A U wrap covers the height hw chosen in RinforzoTaglio, a full wrap the whole
                ' section height.
                Dim hw As Double = If(VariabiliGlobali.PTadU_Global, VariabiliGlobali.PThw_Global, h)
                ' Spacing is scaled by 10 like the other sizes. The result is stored in
                ' PTVrd_Global and read back at once for the comparison.
                VariabiliGlobali.PTVrd_Global = TaglioResistente(b, h, d, VariabiliGlobali.Pfcd_Global, VariabiliGlobali.Pfyd_Global,
                    VariabiliGlobali.PTAs_Global, VariabiliGlobali.PTs_Global * 10, VariabiliGlobali.PTalpha_Global, N,
                    VariabiliGlobali.PTbf_Global, VariabiliGlobali.PTpf_Global, VariabiliGlobali.PTns_Global, VariabiliGlobali.PTtf_Global,
                    VariabiliGlobali.PTEf_Global, VariabiliGlobali.PTffk_Global, VariabiliGlobali.PTeta_Global, VariabiliGlobali.PTGFD_Global,
                    VariabiliGlobali.PTled_Global, VariabiliGlobali.PTbeta_Global, hw, VariabiliGlobali.PTadU_Global, rc)
                TaglioLBL.Visible = True
                ' A shear exactly equal to the resistance passes; the failure text again starts
                ' further left, at x = 7.
                If VariabiliGlobali.PTVsd_Global <= VariabiliGlobali.PTVrd_Global Then
                    TaglioLBL.Text = "VERIFICA SODDISFATTA"
                    TaglioLBL.ForeColor = Color.Green
                    TaglioLBL.Location = New Point(22, 52)
                Else
                    TaglioLBL.Text = "VERIFICA NON SODDISFATTA"
                    TaglioLBL.ForeColor = Color.Red
                    TaglioLBL.Location = New Point(7, 52)
                End If
                DetailsTaglioBT.Visible = True
                RelazioneBT.Enabled = True
            Else
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
                If vuoto IsNot Nothing Then vuoto.Focus()
            End If
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile eseguire la verifica. Controllare i dati immessi.", "ATTENZIONE")
        End Try
    End Sub

End Class
