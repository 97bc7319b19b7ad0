Imports DevComponents.DotNetBar

Partial Public Class FRM_NodoInterno
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub BTN_Materiali_Click(sender As Object, e As EventArgs) Handles BTN_Materiali.Click
        FRM_NI_Materiali.Show()
    End Sub

    Private Sub BTN_CPilINF_Click(sender As Object, e As EventArgs) Handles BTN_CPilINF.Click
        FRM_NI_PilastroINF.Show()
    End Sub

    Private Sub BTN_CPilSUP_Click(sender As Object, e As EventArgs) Handles BTN_CPilSUP.Click
        FRM_NI_PilastroSUP.Show()
    End Sub

    ''' <summary>
    ''' The pickers write the globals of every option whose flag is set and clear the flags on
    ''' save, so exactly one flag is set before each Show.
    ''' </summary>
    Private Sub AzTampBT_Click(sender As Object, e As EventArgs) Handles AzTampBT.Click
        oTaglioPannelloNodoI = False
        oTamponaturaI = True
        RinforzoNodo.Show()
    End Sub

    Private Sub TaglioPannNodoBT_Click(sender As Object, e As EventArgs) Handles TaglioPannNodoBT.Click
        oTamponaturaI = False
        oTaglioPannelloNodoI = True
        RinforzoNodo2.Show()
    End Sub

    Private Sub AzTampCB_CheckedChanged(sender As Object, e As EventArgs) Handles AzTampCB.CheckedChanged
        If AzTampCB.Checked Then
            AzTampBT_Click(sender, e)
        Else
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
                MessageBoxEx.EnableGlass = False
                MessageBoxEx.ButtonsDividerVisible = False
                MessageBoxEx.Show("E' necessario inserire prima le caratteristiche della trave e dei pilastri.", "ATTENZIONE")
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
        NascondiRisultati()
    End Sub

    Private Sub NascondiRisultati()
        VerLBL.Visible = False
        DetailsVerificheNodiBT.Visible = False
        GenRelBT.Enabled = False
    End Sub

    ''' <summary>Capacity (kN·m) of a column (cm, mm², kN) under its axial load.</summary>
    Private Function MrdPilastro(B As Double, H As Double, c As Double, As1 As Double, As2 As Double, Nsd As Double) As Double
        CercaAsseNeutro(Function(x) PressoFlessione(x, B * 10, H * 10, (H - c) * 10, c * 10, Nsd * 1000, NI_G_M_fcd, NI_G_M_Es, NI_G_M_fyd, As1, As2), 0.1, H * 10)
        Return Mrd_Def
    End Function

    ''' <summary>Capacity (kN·m) of a beam (cm, mm²) with the steel At in tension.</summary>
    Private Function MrdTrave(B As Double, H As Double, c As Double, At As Double, Ac As Double) As Double
        CercaAsseNeutro(Function(x) Flessione(x, B * 10, H * 10, (H - c) * 10, c * 10, NI_G_M_fcd, NI_G_M_Es, NI_G_M_fyd, At, Ac), 0.1, H * 10)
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
            Dim soddisfatte As Boolean = True
            If TagPannNodoCB.Checked Then
                ' The upper column is missing on top.
                Dim Mc As Double = MrdPilastro(NI_G_PI_B, NI_G_PI_H, NI_G_PI_c, NI_G_PI_As1, NI_G_PI_As2, NI_G_PI_Nsd)
                Dim L As Double = NI_G_PI_L * 10
                Dim N As Double = 0
                If Not ultimo Then
                    Mc += MrdPilastro(NI_G_PS_B, NI_G_PS_H, NI_G_PS_c, NI_G_PS_As1, NI_G_PS_As2, NI_G_PS_NSd)
                    L += NI_G_PS_L * 10
                    N = NI_G_PS_NSd * 1000
                End If
                ' The joint is pulled by the top steel of one beam and the bottom steel of the
                ' other, the larger pair, and the two beams then bend the opposite ways.
                Dim Vn As Double
                If NI_G_T_As2 + NI_G_T_As12 >= NI_G_T_As22 + NI_G_T_As1 Then
                    Vn = TaglioNodo((NI_G_T_As2 + NI_G_T_As12) * NI_G_M_fyd, MrdTrave(NI_G_T_B, NI_G_T_H, NI_G_T_c, NI_G_T_As2, NI_G_T_As1) + MrdTrave(NI_G_T_B2, NI_G_T_H2, NI_G_T_c2, NI_G_T_As12, NI_G_T_As22), Mc, L)
                Else
                    Vn = TaglioNodo((NI_G_T_As22 + NI_G_T_As1) * NI_G_M_fyd, MrdTrave(NI_G_T_B2, NI_G_T_H2, NI_G_T_c2, NI_G_T_As22, NI_G_T_As12) + MrdTrave(NI_G_T_B, NI_G_T_H, NI_G_T_c, NI_G_T_As1, NI_G_T_As2), Mc, L)
                End If
                TensioniPannello(N, Vn, NI_G_PI_B * NI_G_PI_H * 100, NI_G_M_fcd, NI_G_pt, NI_G_pc, NI_G_prt, NI_G_prc)
                ' The panel FRP covers the whole panel (bf = b) on both faces of the column.
                Dim ffd As Double = TensioneFRP(NI_G_RN_Ef, NI_G_RN_ffk, NI_G_RN_epsfk, NI_G_RN_eta, NI_G_RN_ns * NI_G_RN_tf, 1, 1, RinforzoNodo2.TipRinfCB.SelectedItem, NI_G_M_fcm, NI_G_M_fctm)
                NI_G_ptf = TensionePannelloFRP(NI_G_RN_ns * NI_G_RN_tf, ffd, NI_G_RN_gamma, NI_G_PI_B * 10)
                NI_G_vjb = NI_G_pt
                NI_G_vjh = NI_G_prt + NI_G_ptf
                ' The FRP raises the tension the panel takes, not its compression.
                soddisfatte = NI_G_pc <= NI_G_prc And NI_G_vjb <= NI_G_vjh
            End If
            If AzTampCB.Checked Then
                ' The infill leans on the lower column, bent in the frame's plane (depth H).
                NI_G_PA_Hed = AzioneTamponatura(NI_G_PA_B * 10, NI_G_PA_H * 10, NI_G_PA_S * 10, NI_G_PA_tau, NI_G_PA_fc, NI_G_PA_EMur, NI_G_M_Ec, NI_G_PI_B * 10 * (NI_G_PI_H * 10) ^ 3 / 12, NI_G_PI_L * 10)
                Dim ffd As Double = TensioneFRP(NI_G_PAR_Ef, NI_G_PAR_ffk, NI_G_PAR_epsfk, NI_G_PAR_eta, NI_G_PAR_ns * NI_G_PAR_tf, NI_G_PAR_bf, NI_G_PI_H * 10, RinforzoNodo.TipRinfCB.SelectedItem, NI_G_M_fcm, NI_G_M_fctm)
                NI_G_PAR_Hrd = ResistenzaFRPTamponatura(NI_G_PAR_bf, NI_G_PAR_ns * NI_G_PAR_tf, ffd, NI_G_PAR_gamma)
                soddisfatte = soddisfatte And NI_G_PAR_Hrd >= NI_G_PA_Hed
            End If
            If soddisfatte Then
                VerLBL.Text = "VERIFICHE SODDISFATTE"
                VerLBL.ForeColor = Color.Green
            Else
                VerLBL.Text = "VERIFICHE NON SODDISFATTE"
                VerLBL.ForeColor = Color.Red
            End If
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
        FRM_NI_DettagliVerificheNodi.Close()
        FRM_NI_DettagliVerificheNodi.Show()
    End Sub

    Private Sub RelazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelazioneToolStripMenuItem.Click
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
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Closes the sub-forms and pickers (closing a picker unticks its option) and resets the
    ''' captions, buttons and results; the globals are written again as the sub-forms are saved.
    ''' </summary>
    Private Sub NuovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem.Click
        For Each f As Form In New Form() {FRM_NI_Materiali, FRM_NI_Trave, FRM_NI_PilastroINF, FRM_NI_PilastroSUP, FRM_NI_Tamponatura, RinforzoNodo, RinforzoNodo2, FRM_NI_DettagliVerificheNodi}
            Try
                f.Close()
            Catch ex As Exception
            End Try
        Next
        AzTampCB.Checked = False
        TagPannNodoCB.Checked = False
        oTamponaturaI = False
        oTaglioPannelloNodoI = False
        CB_Piano.SelectedItem = "Intermedio"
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
            ScritturaRelazione.Inizia("Relazione di calcolo - Nodo trave-pilastro interno rinforzato con FRP")
            With FRM_NI_Materiali
                RelazioneMateriali(LvLConCB.SelectedItem, FattConfTB, CB_Piano.SelectedItem, .TB_fcm, .TB_fctm, .TB_Ecm, .TB_fcd, .TB_fym, .TB_Es, .TB_fyd)
            End With
            With FRM_NI_Trave
                RelazioneElemento("Trave sinistra", .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst)
                ' With the copy option the right beam is the left one, and its own boxes stay empty.
                If .CB_CopiaDX.Checked Then
                    RelazioneElemento("Trave destra", .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst)
                Else
                    RelazioneElemento("Trave destra", .TB_Base2, .TB_Altezza2, .TB_Copriferro2, .TB_rc2, .TB_As12, .TB_As22, .TB_ASt2, .TB_alpha2, .TB_Sst2)
                End If
            End With
            With FRM_NI_PilastroINF
                RelazioneElemento("Pilastro inferiore", .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Lunghezza, .TB_Nsd)
            End With
            If CB_Piano.SelectedItem <> "Ultimo" Then
                With FRM_NI_PilastroSUP
                    RelazioneElemento("Pilastro superiore", .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Lunghezza, .TB_Nsd)
                End With
            End If
            If AzTampCB.Checked Then
                With FRM_NI_Tamponatura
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
                RelazionePannello(NI_G_pc, NI_G_prc, NI_G_pt, NI_G_prt, NI_G_vjb, NI_G_vjh, NI_G_ptf)
            End If
            If AzTampCB.Checked Then
                RelazioneAzioneTamponatura(NI_G_PA_Hed, NI_G_PAR_Hrd)
            End If
            Sezione("Esito")
            Voce("Esito complessivo", VerLBL.Text)
            ScritturaRelazione.Mostra()
        Catch ex As Exception
            ScritturaRelazione.Errore(ex)
        End Try
    End Sub

End Class
