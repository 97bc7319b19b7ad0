Imports DevComponents.DotNetBar

Partial Public Class RinforzoNodi
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Each of these three buttons only shows its sub-form. VerifBT_Click and
    ''' TagPannNodoCB_CheckedChanged later test each button's caption for "Modifica" before they use
    ''' that sub-form's data.
    ''' </summary>
    Private Sub BTN_Materiali_Click(sender As Object, e As EventArgs) Handles BTN_Materiali.Click
        FRM_NE_Materiali.Show()
    End Sub

    Private Sub BTN_CPilINF_Click(sender As Object, e As EventArgs) Handles BTN_CPilINF.Click
        FRM_NE_PilastroINF.Show()
    End Sub

    Private Sub BTN_CPilSUP_Click(sender As Object, e As EventArgs) Handles BTN_CPilSUP.Click
        FRM_NE_PilastroSUP.Show()
    End Sub

    ''' <summary>
    ''' The pickers write the globals of every option whose flag is set and clear the flags on
    ''' save, so exactly one flag is set before each Show.
    ''' </summary>
    Private Sub AzTampBT_Click(sender As Object, e As EventArgs) Handles AzTampBT.Click
        ' The panel-shear flag is cleared before the infill flag is set, so the picker opened next
        ' writes only the infill option's globals.
        oTaglioPannelloNodo = False
        oTamponatura = True
        RinforzoNodo.Show()
    End Sub

    Private Sub TaglioPannNodoBT_Click(sender As Object, e As EventArgs) Handles TaglioPannNodoBT.Click
        oTamponatura = False
        oTaglioPannelloNodo = True
        RinforzoNodo2.Show()
    End Sub

    Private Sub AzTampCB_CheckedChanged(sender As Object, e As EventArgs) Handles AzTampCB.CheckedChanged
        ' Ticking the box runs the button's own handler, which sets the flags and opens the
        ' picker.
        If AzTampCB.Checked Then
            AzTampBT_Click(sender, e)
        Else
            ' VerifBT_Click treats a visible AzTampBT as proof that the infill option was saved.
            ' Hiding it forces a new save, and the old verdict is hidden because it no longer
            ' matches the options.
            AzTampBT.Visible = False
            NascondiRisultati()
        End If
    End Sub

    Private Sub TagPannNodoCB_CheckedChanged(sender As Object, e As EventArgs) Handles TagPannNodoCB.CheckedChanged
        If TagPannNodoCB.Checked Then
            ' RinforzoNodo2 takes the fibre angle from the beam and column heights when it loads.
            If BTN_CTrave.Text = "Modifica" And BTN_CPilINF.Text = "Modifica" And (BTN_CPilSUP.Text = "Modifica" Or CB_Piano.SelectedItem = "Ultimo") Then
                TaglioPannNodoBT_Click(sender, e)
            Else
                ' These are shared MessageBoxEx settings, so each message sets them again right
                ' before Show.
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("E' necessario inserire prima le caratteristiche della trave e dei pilastri.", "ATTENZIONE")
                ' Unticking here raises CheckedChanged again. That second run takes the Else
                ' branch, which hides TaglioPannNodoBT and any results.
                TagPannNodoCB.Checked = False
            End If
        Else
            TaglioPannNodoBT.Visible = False
            NascondiRisultati()
        End If
    End Sub

    Private Sub CB_Piano_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Piano.SelectedIndexChanged
        ' A top-floor joint has no upper column.
        BTN_CPilSUP.Enabled = CB_Piano.SelectedItem <> "Ultimo"
        ' The floor choice decides whether the upper column enters both the panel check and the
        ' report, so any earlier verdict is hidden.
        NascondiRisultati()
    End Sub

    ''' <summary>
    ''' This hides the verdict and the details button and disables the report, so a result from
    ''' older inputs can't be viewed or reported. VerifBT_Click shows them again.
    ''' </summary>
    Private Sub NascondiRisultati()
        VerLBL.Visible = False
        DetailsVerificheNodiBT.Visible = False
        GenRelBT.Enabled = False
    End Sub

    ''' <summary>Capacity (kN·m) of a column (cm, mm², kN) under its axial load.</summary>
    Private Function MrdPilastro(B As Double, H As Double, c As Double, As1 As Double, As2 As Double, Nsd As Double) As Double
        ' Inputs are converted to mm and N: B and H times 10, depth to the steel (H - c) times 10,
        ' and Nsd times 1000. For H = 40 and c = 4 that gives 400 mm, 360 mm and 40 mm, with x
        ' ranging from 0.1 to 400. The result is read from Mrd_Def, so CercaAsseNeutro must leave
        ' it holding this column's value.
        CercaAsseNeutro(Function(x) PressoFlessione(x, B * 10, H * 10, (H - c) * 10, c * 10, Nsd * 1000, NE_G_M_fcd, NE_G_M_Es, NE_G_M_fyd, As1, As2), 0.1, H * 10)
        Return Mrd_Def
    End Function

    ''' <summary>Capacity (kN·m) of the beam (cm, mm²) with the steel At in tension.</summary>
    Private Function MrdTrave(B As Double, H As Double, c As Double, At As Double, Ac As Double) As Double
        ' This works like MrdPilastro but with no axial load, and the result is read from
        ' MrdT_Def.
        CercaAsseNeutro(Function(x) Flessione(x, B * 10, H * 10, (H - c) * 10, c * 10, NE_G_M_fcd, NE_G_M_Es, NE_G_M_fyd, At, Ac), 0.1, H * 10)
        Return MrdT_Def
    End Function

    Private Sub VerifBT_Click(sender As Object, e As EventArgs) Handles VerifBT.Click
        Dim ultimo As Boolean = CB_Piano.SelectedItem = "Ultimo"
        ' Every sub-form saved and each ticked FRP option saved (its button then shows).
        If BTN_Materiali.Text <> "Modifica" Or BTN_CTrave.Text <> "Modifica" Or BTN_CPilINF.Text <> "Modifica" Or (BTN_CPilSUP.Text <> "Modifica" And Not ultimo) _
            Or (AzTampCB.Checked And (BTN_CTamp.Text <> "Modifica" Or Not AzTampBT.Visible)) Or (TagPannNodoCB.Checked And Not TaglioPannNodoBT.Visible) _
            Or Not (AzTampCB.Checked Or TagPannNodoCB.Checked) Then
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
            Exit Sub
        End If
        Try
            ' The flag starts True and each ticked option can only clear it, so with both ticked
            ' both checks must pass.
            Dim soddisfatte As Boolean = True
            If TagPannNodoCB.Checked Then
                ' The beam's top steel (As2) pulls the joint; the upper column is missing on top.
                Dim Mc As Double = MrdPilastro(NE_G_PI_B, NE_G_PI_H, NE_G_PI_c, NE_G_PI_As1, NE_G_PI_As2, NE_G_PI_Nsd)
                ' L is in mm and starts as the lower column's length. N is the upper column's load
                ' in N, and it stays 0 on the top floor, where only the lower column counts.
                Dim L As Double = NE_G_PI_L * 10
                Dim N As Double = 0
                If Not ultimo Then
                    Mc += MrdPilastro(NE_G_PS_B, NE_G_PS_H, NE_G_PS_c, NE_G_PS_As1, NE_G_PS_As2, NE_G_PS_NSd)
                    L += NE_G_PS_L * 10
                    N = NE_G_PS_NSd * 1000
                End If
                ' Steel area (mm²) times fyd (MPa) gives the beam's top tension force in N.
                ' MrdTrave receives As2 as the tensioned steel and As1 as the compressed steel,
                ' and TaglioNodo also gets both columns' summed capacity and total length.
                Dim Vn As Double = TaglioNodo(NE_G_T_As2 * NE_G_M_fyd, MrdTrave(NE_G_T_B, NE_G_T_H, NE_G_T_c, NE_G_T_As2, NE_G_T_As1), Mc, L)
                ' The column area goes from cm² to mm², and N, Vn and fcd also enter
                ' TensioniPannello. NE_G_pt, NE_G_pc, NE_G_prt and NE_G_prc are read just below
                ' and in the report, so they must hold this call's values.
                TensioniPannello(N, Vn, NE_G_PI_B * NE_G_PI_H * 100, NE_G_M_fcd, NE_G_pt, NE_G_pc, NE_G_prt, NE_G_prc)
                ' The panel FRP covers the whole panel (bf = b) on both faces of the column.
                Dim ffd As Double = TensioneFRP(NE_G_RN_Ef, NE_G_RN_ffk, NE_G_RN_epsfk, NE_G_RN_eta, NE_G_RN_ns * NE_G_RN_tf, 1, 1, RinforzoNodo2.TipRinfCB.SelectedItem, NE_G_M_fcm, NE_G_M_fctm)
                ' The FRP thickness is layers times ply thickness (ns·tf), and the column width is
                ' passed in mm.
                NE_G_ptf = TensionePannelloFRP(NE_G_RN_ns * NE_G_RN_tf, ffd, NE_G_RN_gamma, NE_G_PI_B * 10)
                ' vjb is the demand, the panel's tensile stress. vjh is the capacity, the
                ' concrete's tensile limit plus the FRP share.
                NE_G_vjb = NE_G_pt
                NE_G_vjh = NE_G_prt + NE_G_ptf
                ' The FRP raises the tension the panel takes, not its compression.
                soddisfatte = NE_G_pc <= NE_G_prc And NE_G_vjb <= NE_G_vjh
            End If
            If AzTampCB.Checked Then
                ' The infill leans on the lower column, bent in the frame's plane (depth H).
                NE_G_PA_Hed = AzioneTamponatura(NE_G_PA_B * 10, NE_G_PA_H * 10, NE_G_PA_S * 10, NE_G_PA_tau, NE_G_PA_fc, NE_G_PA_EMur, NE_G_M_Ec, NE_G_PI_B * 10 * (NE_G_PI_H * 10) ^ 3 / 12, NE_G_PI_L * 10)
                ' Unlike the panel case, the real strip width bf and the column depth in mm are
                ' passed here.
                Dim ffd As Double = TensioneFRP(NE_G_PAR_Ef, NE_G_PAR_ffk, NE_G_PAR_epsfk, NE_G_PAR_eta, NE_G_PAR_ns * NE_G_PAR_tf, NE_G_PAR_bf, NE_G_PI_H * 10, RinforzoNodo.TipRinfCB.SelectedItem, NE_G_M_fcm, NE_G_M_fctm)
                NE_G_PAR_Hrd = ResistenzaFRPTamponatura(NE_G_PAR_bf, NE_G_PAR_ns * NE_G_PAR_tf, ffd, NE_G_PAR_gamma)
                ' Combining with And keeps a failed panel check failed even when the infill check
                ' passes.
                soddisfatte = soddisfatte And NE_G_PAR_Hrd >= NE_G_PA_Hed
            End If
            If soddisfatte Then
                VerLBL.Text = "VERIFICHE SODDISFATTE"
                VerLBL.ForeColor = Color.Green
            Else
                VerLBL.Text = "VERIFICHE NON SODDISFATTE"
                VerLBL.ForeColor = Color.Red
            End If
            ' The verdict, the details button and the report are enabled together, and only after
            ' every ticked check has run without an exception.
            VerLBL.Visible = True
            DetailsVerificheNodiBT.Visible = True
            GenRelBT.Enabled = True
        Catch ex As Exception
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile eseguire la verifica. Controllare i dati immessi.", "ATTENZIONE")
        End Try
    End Sub

    Private Sub DetailsVerificheNodiBT_Click(sender As Object, e As EventArgs) Handles DetailsVerificheNodiBT.Click
        ' The window reads the results once, on Load, so a fresh one is shown.
        FRM_NE_DettagliVerificheNodi.Close()
        FRM_NE_DettagliVerificheNodi.Show()
    End Sub

    Private Sub RelazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelazioneToolStripMenuItem.Click
        ' The menu item works only after a successful check, the same condition that enables
        ' GenRelBT.
        If GenRelBT.Enabled Then
            GenRelBT.PerformClick()
        End If
    End Sub

    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiServizioToolStripMenuItem.Click
        ToS.Show()
    End Sub

    Private Sub InformazioniSuPritaTraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuPritaTraToolStripMenuItem.Click
        Info.Show()
    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' This ends the whole application, not just this form.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Closes the sub-forms and pickers (closing a picker unticks its option) and resets the
    ''' captions, buttons and results; the globals are written again as the sub-forms are saved.
    ''' </summary>
    Private Sub NuovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem.Click
        ' Each Close has its own Try, so a form that fails to close does not stop the others from
        ' closing.
        For Each f As Form In New Form() {FRM_NE_Materiali, FRM_NE_Trave, FRM_NE_PilastroINF, FRM_NE_PilastroSUP, FRM_NE_Tamponatura, RinforzoNodo, RinforzoNodo2, FRM_NE_DettagliVerificheNodi}
            Try
                f.Close()
            Catch ex As Exception
            End Try
        Next
        ' Setting these to False raises their CheckedChanged handlers, which hide the FRP buttons
        ' and the results.
        AzTampCB.Checked = False
        TagPannNodoCB.Checked = False
        oTamponatura = False
        oTaglioPannelloNodo = False
        ' If the floor changes, CB_Piano_SelectedIndexChanged re-enables the upper column button.
        CB_Piano.SelectedItem = "Intermedio"
        ' With the captions back to "Definisci...", VerifBT_Click and the panel option's test fail
        ' until each sub-form is saved again.
        BTN_Materiali.Text = "Definisci..."
        BTN_CTrave.Text = "Definisci..."
        BTN_CPilINF.Text = "Definisci..."
        BTN_CPilSUP.Text = "Definisci..."
        BTN_CTamp.Text = "Definisci..."
        VerifBT.Enabled = False
        NascondiRisultati()
    End Sub

    ''' <summary>
    ''' Writes the calculation report: the joint's data, the FRP of the ticked options and their
    ''' checks with the verdicts.
    ''' </summary>
    Private Sub GenRelBT_Click(sender As Object, e As EventArgs) Handles GenRelBT.Click
        Try
            ' The report is started here, filled section by section and shown by Mostra. Any
            ' exception in between goes to Errore instead.
            ScritturaRelazione.Inizia("Relazione di calcolo - Nodo trave-pilastro esterno rinforzato con FRP")
            With FRM_NE_Materiali
                RelazioneMateriali(LvLConCB.SelectedItem, FattConfTB, CB_Piano.SelectedItem, .TB_fcm, .TB_fctm, .TB_Ecm, .TB_fcd, .TB_fym, .TB_Es, .TB_fyd)
            End With
            With FRM_NE_Trave
                RelazioneElemento("Trave", .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst)
            End With
            With FRM_NE_PilastroINF
                RelazioneElemento("Pilastro inferiore", .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Lunghezza, .TB_Nsd)
            End With
            ' On the top floor the upper column is left out, matching the check.
            If CB_Piano.SelectedItem <> "Ultimo" Then
                With FRM_NE_PilastroSUP
                    RelazioneElemento("Pilastro superiore", .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Lunghezza, .TB_Nsd)
                End With
            End If
            If AzTampCB.Checked Then
                With FRM_NE_Tamponatura
                    RelazioneTamponatura(.LPannTB, .HPannTB, .SPannTB, .tauTB, .fcMurTB, .EMurTB)
                End With
                With RinforzoNodo
                    RelazioneFRP("Rinforzo per l'azione della tamponatura", .TipRinfCB, .MatRinfCB, .ProdCB, .EsposCB, .EfTB, .ffkTB, .tfTB, .epsfkTB, .bfTB, .nsTB, .gammaTB)
                End With
            End If
            If TagPannNodoCB.Checked Then
                With RinforzoNodo2
                    RelazioneFRP("Rinforzo a taglio del pannello di nodo", .TipRinfCB, .MatRinfCB, .ProdCB, .EsposCB, .EfTB, .ffkTB, .tfTB, .epsfkTB, .bfTB, .nsTB, .gammaTB)
                End With
                ' These panel values come from the last VerifBT_Click run. GenRelBT is enabled
                ' only after such a run.
                RelazionePannello(NE_G_pc, NE_G_prc, NE_G_pt, NE_G_prt, NE_G_vjb, NE_G_vjh, NE_G_ptf)
            End If
            If AzTampCB.Checked Then
                RelazioneAzioneTamponatura(NE_G_PA_Hed, NE_G_PAR_Hrd)
            End If
            Sezione("Esito")
            ' The overall verdict is copied from the label text that VerifBT_Click set.
            Voce("Esito complessivo", VerLBL.Text)
            ScritturaRelazione.Mostra()
        Catch ex As Exception
            ScritturaRelazione.Errore(ex)
        End Try
    End Sub

End Class
