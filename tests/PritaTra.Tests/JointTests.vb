Imports System.IO

''' <summary>
''' The joint screens. Example NodoEsterno_1: fcm 20 MPa, LC1 (FC 1,35): fcd = 20/(1,35·1,5) =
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

End Class
