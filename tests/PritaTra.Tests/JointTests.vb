Imports System.IO

''' <summary>
''' The external (RinforzoNodi) and internal (FRM_NodoInterno) joint screens. Example NodoEsterno_1: fcm 20 MPa, LC1 (FC 1,35): fcd = 20/(1,35·1,5) =
''' 9,88, fctm = 0,3·20^⅔ = 2,21; fym 380: fyd = 380/(1,35·1,15) = 244,77 MPa. Beam 30×50 cm, c
''' 4, top 1257 mm², bottom 628 mm²; columns 30×40 cm, c 4, 3 m, lower 2×628 mm² with 500 kN,
''' upper 2×402 mm² with 400 kN.
''' </summary>
Public Class JointTests

    Private Shared Sub WithExternal(body As Action(Of RinforzoNodi))
        Ui.Run(Sub()
                   Dim joint = My.Forms.RinforzoNodi
                   joint.Show()
                   Ui.Messages.Clear()
                   Try
                       body(joint)
                   Finally
                       joint.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ExternalExampleGivesTheJointStressesAndForces()
        WithExternal(Sub(joint)
                         joint.NodoN1ToolStripMenuItem.PerformClick()
                         Assert.True(joint.VerifBT.Enabled)
                         joint.VerifBT.PerformClick()
                         ' Beam, top steel in tension, both bars yield: 0,8·x·300·9,88 =
                         ' (1257 − 628)·244,77 gives x = 64,93 mm, Mb = [153960·0,6x +
                         ' 1257·244,77·(460 − x) + 628·244,77·(x − 40)]/1e6 = 131,38 kN·m. Columns:
                         ' 0,8·x·300·9,88 = N gives x = 210,86 (500 kN) and 168,69 (400 kN), Mc =
                         ' [N·(400 − 0,8x)/2 + 244,77·As·160·2]/1e6 = 107,02 + 84,50 > Mb, so the
                         ' beam governs: Vc = 2·131,38/(3 + 3) = 43,79 kN, Vn = 1257·244,77 − Vc =
                         ' 307,68 − 43,79 = 263,88 kN. Ag = 300·400: N/2Ag = 1,667, Vn/Ag = 2,199,
                         ' √(1,667² + 2,199²) = 2,759: σnt = 1,09, σnc = 4,43 MPa.
                         Assert.Equal(43.79, Vc_Global, 2)
                         Assert.Equal(1.09, NE_G_pt, 2)
                         Assert.Equal(4.43, NE_G_pc, 2)
                         ' 0,3·√9,88 = 0,94 and 0,5·9,88 = 4,94.
                         Assert.Equal(0.94, NE_G_prt, 2)
                         Assert.Equal(4.94, NE_G_prc, 2)
                         ' Panel FRP: quadriaxial carbon, 2 × 0,053 mm at atan(40/50) = 38,66°.
                         ' ΓFd = 0,037/1,35·√(20·2,21) = 0,1822; debonding (1/1,2)·√(2·230000·
                         ' 0,1822/0,106) = 741,0 < 0,95·4800/1,1; 2·0,106·741,0·sin·cos(38,66°)/300
                         ' = 0,255, so vjh = 0,943 + 0,255 = 1,20 ≥ vjb = σnt.
                         Assert.Equal(38.66, NE_G_RN_gamma, 2)
                         Assert.Equal(0.255, NE_G_ptf, 3)
                         Assert.Equal(1.2, NE_G_vjh, 2)
                         ' Infill 420×250×8 cm, τ0 0,1 MPa: 0,1·80·4200 = 33,6 kN, below the
                         ' strut's crushing 1,5·a·80·cos(30,76°) = 66,1 kN (a = 641 mm). FRP 250 ×
                         ' 0,166 mm (bf/b = 250/400, kb = 1): (1/1,2)·√(2·230000·0,1822/0,166) =
                         ' 592,2 MPa, Hrd = 2·250·0,166·592,2·cos30° = 42,56 kN.
                         Assert.Equal(33.6, NE_G_PA_Hed, 2)
                         Assert.Equal(42.56, NE_G_PAR_Hrd, 2)
                         Assert.Equal("VERIFICHE SODDISFATTE", joint.VerLBL.Text)
                         Assert.True(joint.GenRelBT.Enabled)
                         joint.DetailsVerificheNodiBT.PerformClick()
                         Dim details = My.Forms.FRM_NE_DettagliVerificheNodi
                         Assert.Equal({"1,09", "4,43", "1,20", "33,6", "42,6"}, {details.TB_NR_pt.Text, details.TB_pc.Text, details.TB_R_ptr.Text, details.HxTB.Text, details.HrdTB.Text})
                         details.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TopFloorJointHasNoUpperColumn()
        WithExternal(Sub(joint)
                         joint.NodoN1ToolStripMenuItem.PerformClick()
                         joint.VerifBT.PerformClick()
                         joint.CB_Piano.SelectedItem = "Ultimo"
                         Assert.False(joint.BTN_CPilSUP.Enabled)
                         Assert.False(joint.VerLBL.Visible)
                         joint.VerifBT.PerformClick()
                         ' Only the lower column: Mc = 107,02 < Mb = 131,38 kN·m governs, Vc =
                         ' 2·107,02/3 = 71,34 kN, the top steel pulls 307,68·107,02/131,38 =
                         ' 250,61 kN, Vn = 179,27 kN; with N = 0 σnt = σnc = 179270/120000 = 1,49
                         ' MPa > vjh = 1,20.
                         Assert.Equal(71.34, Vc_Global, 2)
                         Assert.Equal(1.49, NE_G_pt, 2)
                         Assert.Equal(1.49, NE_G_pc, 2)
                         Assert.Equal("VERIFICHE NON SODDISFATTE", joint.VerLBL.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TopFloorPanelFrpTakesItsAngleFromTheLowerColumn()
        WithExternal(Sub(joint)
                         joint.NuovoToolStripMenuItem.PerformClick()
                         ' As at a new start: no upper column has been saved.
                         NE_G_PS_H = 0
                         joint.LvLConCB.SelectedItem = "LC3"
                         joint.CB_Piano.SelectedItem = "Ultimo"
                         joint.BTN_Materiali.PerformClick()
                         With My.Forms.FRM_NE_Materiali
                             LeggiCaselle({"20", "380", "200000"}, 0, .TB_fcm, .TB_fym, .TB_Es)
                             .BN_SaveEdit.PerformClick()
                         End With
                         joint.BTN_CTrave.PerformClick()
                         With My.Forms.FRM_NE_Trave
                             LeggiCaselle({"30", "50", "4", "2", "600", "400", "100", "90", "20"}, 0, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As2, .TB_As1, .TB_Ast, .TB_alpha, .TB_Sst)
                             .BT_Save.PerformClick()
                         End With
                         joint.BTN_CPilINF.PerformClick()
                         With My.Forms.FRM_NE_PilastroINF
                             LeggiCaselle({"300", "30", "40", "4", "2", "600", "600", "100", "90", "20", "300"}, 0, .TB_Lunghezza, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Nsd)
                             .BN_SaveEdit.PerformClick()
                         End With
                         joint.TagPannNodoCB.Checked = True
                         Dim panel = My.Forms.RinforzoNodo2
                         ' atan(400/500): the lower column alone.
                         Assert.Equal("38,66", panel.gammaTB.Text)
                         panel.nsTB.Text = "3"
                         panel.SaveRinfBT.PerformClick()
                         joint.VerifBT.PerformClick()
                         ' Beam 600 / 400 mm²: x = 47,75 mm leaves the 400 mm² at 700·7,75/47,75 = 113,6
                         ' MPa, Mb = 86,46 kN·m < Mc = 112,19: Vn = 600·330,43 − 2·86,46/3 = 140,62 kN,
                         ' σnt = 140620/120000.
                         Assert.Equal(1.1718, NE_G_pt, 4)
                         ' fcd = 20/1,5: 0,3·√13,33 = 1,0954. ΓFd = 0,037·√(20·2,21) = 0,2460, 3 × 0,053 mm
                         ' debond at (1/1,2)·√(2·230000·0,2460/0,159) = 703,1 MPa: 2·0,159·703,1·sin·cos
                         ' (38,66°)/300 = 0,3635, vjh = 1,4588 ≥ σnt.
                         Assert.Equal(0.3635, NE_G_ptf, 4)
                         Assert.Equal(1.4588, NE_G_vjh, 4)
                         Assert.Equal("VERIFICHE SODDISFATTE", joint.VerLBL.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ExternalChecksNeedTheirData()
        WithExternal(Sub(joint)
                         joint.NuovoToolStripMenuItem.PerformClick()
                         ' The panel picker takes its angle from the beam and columns.
                         joint.TagPannNodoCB.Checked = True
                         Assert.False(joint.TagPannNodoCB.Checked)
                         Assert.Equal("E' necessario inserire prima le caratteristiche della trave e dei pilastri.", Ui.Messages.Last())
                         joint.AzTampCB.Checked = True
                         My.Forms.RinforzoNodo.bfTB.Text = "100"
                         My.Forms.RinforzoNodo.nsTB.Text = "1"
                         My.Forms.RinforzoNodo.SaveRinfBT.PerformClick()
                         Assert.True(joint.AzTampBT.Visible)
                         Assert.Equal(100, NE_G_PAR_bf)
                         Assert.True(joint.VerifBT.Enabled)
                         joint.VerifBT.PerformClick()
                         Assert.Equal("Compilare i campi vuoti.", Ui.Messages.Last())
                         Assert.False(joint.VerLBL.Visible)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ExternalSaveThenOpenRestoresTheJoint()
        Dim saved = Path.Combine(Path.GetTempPath(), "nodo_esterno_" & Guid.NewGuid().ToString("N") & ".velvodor")
        WithExternal(Sub(joint)
                         joint.NodoN1ToolStripMenuItem.PerformClick()
                         Ui.FileName = saved
                         joint.SalvaConNomeToolStripMenuItem.PerformClick()
                         Dim example = Path.Combine(Path.GetDirectoryName(GetType(RinforzoNodi).Assembly.Location), "bin", "examples", "NodoEsterno_1.velvodor")
                         Assert.Equal(File.ReadAllLines(example), File.ReadAllLines(saved))

                         NE_G_T_rc = 0
                         NE_G_PS_NSd = 0
                         NE_G_PA_tau = 0
                         NE_G_RN_ns = 0
                         Ui.FileName = saved
                         joint.ApriToolStripMenuItem.PerformClick()
                         Assert.Equal({2, 400, 0.1, 2}, {NE_G_T_rc, NE_G_PS_NSd, NE_G_PA_tau, NE_G_RN_ns})
                         Assert.Equal({"Modifica", "Modifica", "Modifica"}, {joint.BTN_CPilSUP.Text, joint.BTN_CTamp.Text, joint.BTN_Materiali.Text})
                         Assert.True(joint.AzTampCB.Checked And joint.TagPannNodoCB.Checked)
                         joint.VerifBT.PerformClick()
                         Assert.Equal("VERIFICHE SODDISFATTE", joint.VerLBL.Text)
                     End Sub)
        File.Delete(saved)
    End Sub

    ''' <summary>
    ''' Example NodoInterno_1: fcm 25 MPa, LC2 (FC 1,2): fcd = 25/1,8 = 13,89, fctm = 0,3·25^⅔ =
    ''' 2,56; fyd = 380/(1,2·1,15) = 275,36 MPa. Beams 30×50 cm, c 4: left top 942 / bottom 402 mm²,
    ''' right top 628 / bottom 402 mm²; columns 30×40 cm, 3 m, lower 2×402 mm² with 700 kN, upper
    ''' 2×226 mm² with 500 kN.
    ''' </summary>
    Private Shared Sub WithInternal(body As Action(Of FRM_NodoInterno))
        Ui.Run(Sub()
                   Dim joint = My.Forms.FRM_NodoInterno
                   joint.Show()
                   Ui.Messages.Clear()
                   Try
                       body(joint)
                   Finally
                       joint.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' The larger pair, left top + right bottom = 942 + 402 mm², pulls with 1344·275,36 = 370,08 kN
    ''' (one beam alone would give 942·275,36 = 259,39). Left beam bent by its top steel, the 402 mm²
    ''' below it still elastic (σ = 700·(x − 40)/x MPa): 3333,6x² + (402·700 − 942·275,36)x −
    ''' 402·700·40 = 0, x = 54,90, σ = 189,98, M = [3333,6x·0,6x + 275,36·942·(460 − x) +
    ''' 189,98·402·(x − 40)]/1e6 = 112,25 kN·m; right beam by its bottom steel: 3333,6x² + (628·700 −
    ''' 402·275,36)x − 628·700·40 = 0, x = 38,47, so the 628 mm² sit just below the axis at σ =
    ''' −27,92, M = 49,65. Mb = 161,89 kN·m is below the columns' Mc =
    ''' [700000·(400 − 0,8·209,98)/2 + 275,36·402·320]/1e6 + [500000·(400 − 0,8·149,99)/2 +
    ''' 275,36·226·320]/1e6 = 116,63 + 89,92, so Vc = 2·161,89/6 = 53,96 kN and Vn = 316,12 kN.
    ''' Ag = 300·400, N = 500 kN: N/2Ag = 2,083, Vn/Ag = 2,634, √(2,083² + 2,634²) = 3,359.
    ''' </summary>
    <Fact>
    Public Sub InternalExampleIsPulledByBothBeams()
        WithInternal(Sub(joint)
                         joint.NodoN1ToolStripMenuItem.PerformClick()
                         joint.VerifBT.PerformClick()
                         Assert.Equal(53.96, Vc_Global, 2)
                         ' σnt = 3,359 − 2,083 = 1,275 > 0,3·√13,89 = 1,12; σnc = 5,44 ≤ 6,95.
                         Assert.Equal(1.28, NI_G_pt, 2)
                         Assert.Equal(5.44, NI_G_pc, 2)
                         ' ΓFd = 0,037/1,2·√(25·2,56) = 0,2467: the panel's 2 × 0,053 mm debond at
                         ' (1/1,2)·√(2·230000·0,2467/0,106) = 862,2 MPa, 2·0,106·862,2·0,4878/300 =
                         ' 0,297, vjh = 1,118 + 0,297 = 1,42.
                         Assert.Equal(1.42, NI_G_vjh, 2)
                         ' Infill 450×250×12 cm: its strut crushes first. θ = atan(250/450) =
                         ' 29,05°, λ1 = (1000·120·sin58,1°/(4·31476·1,6e9·2500))^¼ = 6,71e-4 /mm, a
                         ' = 0,175·(6,71e-4·3000)^−0,4·5148 = 681 mm, 1,0·681·120·cosθ = 71,45 kN <
                         ' 0,3·120·4500 = 162 kN. FRP 300 × 2·0,166 mm: (1/1,2)·√(2·230000·0,2467/
                         ' 0,332) = 487,2 MPa, Hrd = 2·300·0,332·487,2·cos30° = 84,04 kN.
                         Assert.Equal(71.45, NI_G_PA_Hed, 2)
                         Assert.Equal(84.04, NI_G_PAR_Hrd, 2)
                         Assert.Equal("VERIFICHE SODDISFATTE", joint.VerLBL.Text)
                         joint.DetailsVerificheNodiBT.PerformClick()
                         Dim details = My.Forms.FRM_NI_DettagliVerificheNodi
                         Assert.Equal({"1,28", "5,44", "1,42", "71,4", "84,0"}, {details.TB_NR_pt.Text, details.TB_pc.Text, details.TB_R_ptr.Text, details.HxTB.Text, details.HrdTB.Text})
                         details.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub InternalJointTakesTheLargerPairWhicheverSide()
        WithInternal(Sub(joint)
                         joint.NodoN1ToolStripMenuItem.PerformClick()
                         ' The beams' top bars swapped: right top + left bottom = 942 + 402 is now
                         ' the larger pair, the mirror of the example, so the same 1,28 MPa.
                         joint.BTN_CTrave.PerformClick()
                         Dim beams = My.Forms.FRM_NI_Trave
                         beams.TB_As2.Text = "628"
                         beams.TB_As2.Focus()
                         beams.TB_As22.Text = "942"
                         beams.TB_As22.Focus()
                         beams.BT_Save.PerformClick()
                         Assert.Equal(942, NI_G_T_As22)
                         joint.VerifBT.PerformClick()
                         Assert.Equal(53.96, Vc_Global, 2)
                         Assert.Equal(1.28, NI_G_pt, 2)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TopFloorInternalJointWithTheLeftBeamCopied()
        WithInternal(Sub(joint)
                         joint.NuovoToolStripMenuItem.PerformClick()
                         NI_G_PS_H = 0
                         joint.LvLConCB.SelectedItem = "LC3"
                         joint.CB_Piano.SelectedItem = "Ultimo"
                         joint.BTN_Materiali.PerformClick()
                         With My.Forms.FRM_NI_Materiali
                             LeggiCaselle({"20", "380", "200000"}, 0, .TB_fcm, .TB_fym, .TB_Es)
                             .BN_SaveEdit.PerformClick()
                         End With
                         joint.BTN_CTrave.PerformClick()
                         With My.Forms.FRM_NI_Trave
                             .CB_CopiaDX.Checked = True
                             LeggiCaselle({"30", "50", "4", "2", "1257", "402", "100", "90", "20"}, 0, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As2, .TB_As1, .TB_Ast, .TB_alpha, .TB_Sst)
                             .BT_Save.PerformClick()
                         End With
                         joint.BTN_CPilINF.PerformClick()
                         With My.Forms.FRM_NI_PilastroINF
                             LeggiCaselle({"300", "30", "30", "4", "2", "603", "603", "100", "90", "20", "500"}, 0, .TB_Lunghezza, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Nsd)
                             .BN_SaveEdit.PerformClick()
                         End With
                         joint.TagPannNodoCB.Checked = True
                         Dim panel = My.Forms.RinforzoNodo2
                         ' atan(300/500).
                         Assert.Equal("30,96", panel.gammaTB.Text)
                         panel.nsTB.Text = "8"
                         panel.SaveRinfBT.PerformClick()
                         joint.VerifBT.PerformClick()
                         ' 8 × 0,053 mm debond at (1/1,2)·√(2·230000·0,2460/0,424) = 430,5 MPa: 2·0,424·430,5·
                         ' sin·cos(30,96°)/300 = 0,537, vjh = 1,095 + 0,537 = 1,632 ≥ σnt = 1,625, the
                         ' copied right beam's 1257 mm² counted at their elastic stress, not at fyd.
                         Assert.Equal(1.625, NI_G_pt, 3)
                         Assert.Equal(1.632, NI_G_vjh, 3)
                         Assert.Equal("VERIFICHE SODDISFATTE", joint.VerLBL.Text)
                         ' The report's right beam is the copied left one, as in the check.
                         joint.GenRelBT.PerformClick()
                         Dim text = File.ReadAllText(Path.Combine(Path.GetTempPath(), oDoc.Name & ".txt"))
                         Assert.Equal(2, System.Text.RegularExpressions.Regex.Matches(text, "Area armatura superiore: 1257 mm²").Count)
                     End Sub)
    End Sub

    <Fact>
    Public Sub InternalChecksNeedTheirData()
        WithInternal(Sub(joint)
                         joint.NuovoToolStripMenuItem.PerformClick()
                         joint.AzTampCB.Checked = True
                         My.Forms.RinforzoNodo.bfTB.Text = "100"
                         My.Forms.RinforzoNodo.nsTB.Text = "1"
                         My.Forms.RinforzoNodo.SaveRinfBT.PerformClick()
                         ' The saved infill FRP can be reopened.
                         Assert.True(joint.AzTampBT.Visible)
                         Assert.Equal(100, NI_G_PAR_bf)
                         joint.VerifBT.PerformClick()
                         Assert.Equal("Compilare i campi vuoti.", Ui.Messages.Last())
                         Assert.False(joint.VerLBL.Visible)

                         ' The lower column is not saved without its length, which the checks use.
                         joint.BTN_CPilINF.PerformClick()
                         With My.Forms.FRM_NI_PilastroINF
                             LeggiCaselle({"", "30", "40", "4", "2", "402", "402", "100", "90", "20", "700"}, 0, .TB_Lunghezza, .TB_Base, .TB_Altezza, .TB_Copriferro, .TB_rc, .TB_As1, .TB_As2, .TB_Ast, .TB_alpha, .TB_Sst, .TB_Nsd)
                             .BN_SaveEdit.PerformClick()
                             Assert.True(.TB_Lunghezza.Focused)
                         End With
                         Assert.Equal("Compilare i campi vuoti.", Ui.Messages.Last())
                         Assert.NotEqual("Modifica", joint.BTN_CPilINF.Text)

                         ' A right-beam box takes its decimal comma whatever the left one holds.
                         joint.BTN_CTrave.PerformClick()
                         Dim beams = My.Forms.FRM_NI_Trave
                         beams.TB_Altezza.Text = ""
                         beams.TB_Altezza2.Text = "50"
                         Dim comma As New KeyPressEventArgs(","c)
                         GetType(TextBox).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(beams.TB_Altezza2, {comma})
                         Assert.Equal(","c, comma.KeyChar)
                     End Sub)
    End Sub

    <Fact>
    Public Sub InternalSaveThenOpenRestoresTheJoint()
        Dim saved = Path.Combine(Path.GetTempPath(), "nodo_interno_" & Guid.NewGuid().ToString("N") & ".velvodor")
        WithInternal(Sub(joint)
                         joint.NodoN1ToolStripMenuItem.PerformClick()
                         Ui.FileName = saved
                         joint.SalvaConNomeToolStripMenuItem.PerformClick()
                         Dim example = Path.Combine(Path.GetDirectoryName(GetType(RinforzoNodi).Assembly.Location), "bin", "examples", "NodoInterno_1.velvodor")
                         Assert.Equal(File.ReadAllLines(example), File.ReadAllLines(saved))

                         NI_G_T_As22 = 0
                         NI_G_PI_L = 0
                         NI_G_PAR_ns = 0
                         NI_G_RN_gamma = 0
                         Ui.FileName = saved
                         joint.ApriToolStripMenuItem.PerformClick()
                         Assert.Equal({628, 300, 2}, {NI_G_T_As22, NI_G_PI_L, NI_G_PAR_ns})
                         Assert.Equal(38.66, NI_G_RN_gamma, 2)
                         Assert.Equal("LC2", joint.LvLConCB.SelectedItem)
                         joint.VerifBT.PerformClick()
                         Assert.Equal("VERIFICHE SODDISFATTE", joint.VerLBL.Text)

                         ' Glass for the panel: its one quadriaxial fabric is chosen and read.
                         joint.TaglioPannNodoBT.PerformClick()
                         My.Forms.RinforzoNodo2.MatRinfCB.SelectedItem = "Vetro"
                         Assert.Equal("Tessuto quadriassiale vetro 900 g/m2", My.Forms.RinforzoNodo2.ProdCB.SelectedItem)
                         Assert.Equal({73000, 0.087}, {NI_G_RN_Ef, NI_G_RN_tf})
                     End Sub)
        File.Delete(saved)
    End Sub

End Class
