''' <summary>
''' Shows the outcome of beam-column joint checks whose values are computed elsewhere. On load it
''' reads two check boxes on the RinforzoNodi form and the results stored in VariabiliGlobali,
''' writes those results into text boxes, and sets each verdict label's text, colour and position.
''' The form keeps no state of its own, so the global values must already be filled in before it
''' opens.
''' </summary>
Public Class FRM_NE_DettagliVerificheNodi

    Private Sub DettagliVerificheNodi_Load(sender As Object, e As EventArgs) Handles Me.Load

        'valori di resistenza e sollecitazione
        If My.Forms.RinforzoNodi.AzTampCB.Checked = True Then
            ' Infill forces are shown with one decimal ("N1") and the shear stresses below with
            ' two ("N2"). Both formats follow the current culture's separators.
            Me.HrdTB.Text = VariabiliGlobali.NE_G_PAR_Hrd.ToString("N1")
            Me.HxTB.Text = VariabiliGlobali.NE_G_PA_Hed.ToString("N1")
        End If

        'stress taglio nodo
        If My.Forms.RinforzoNodi.TagPannNodoCB.Checked = True Then
            Me.TB_pc.Text = VariabiliGlobali.NE_G_pc.ToString("N2")
            Me.TB_pcr.Text = VariabiliGlobali.NE_G_prc.ToString("N2")
            Me.TB_NR_pt.Text = VariabiliGlobali.NE_G_pt.ToString("N2")
            Me.TB_NR_ptr.Text = VariabiliGlobali.NE_G_prt.ToString("N2")

            ' TB_R_pt gets vjb and TB_R_ptr gets vjh, which is the same pairing as the third check
            ' further down.
            Me.TB_R_pt.Text = VariabiliGlobali.NE_G_vjb.ToString("N2")
            Me.TB_R_ptr.Text = VariabiliGlobali.NE_G_vjh.ToString("N2")
        End If

        'verifica con azione tamponatura
        If My.Forms.RinforzoNodi.AzTampCB.Checked = True Then
            ' The check passes when capacity is at least demand, so equal values pass: Hrd 12.0
            ' against Hed 12.0 turns the label green.
            If VariabiliGlobali.NE_G_PAR_Hrd >= VariabiliGlobali.NE_G_PA_Hed Then
                Me.AzTampLBL.Text = "VERIFICA SODDISFATTA"
                Me.AzTampLBL.ForeColor = Color.Green
                ' The shorter passing text sits 10 pixels further right (288 against 278).
                Me.AzTampLBL.Location = New System.Drawing.Point(288, 112)
            Else
                Me.AzTampLBL.Text = "VERIFICA NON SODDISFATTA"
                Me.AzTampLBL.ForeColor = Color.Red
                Me.AzTampLBL.Location = New System.Drawing.Point(278, 112)
            End If
        Else
            ' With the box unchecked, the value text boxes are not written, so they keep their
            ' designer text.
            Me.AzTampLBL.Text = "CALCOLO NON EFFETTUATO"
            Me.AzTampLBL.ForeColor = Color.Black
            Me.AzTampLBL.Location = New System.Drawing.Point(278, 112)
        End If

        'verifica con taglio pannello di nodo
        If My.Forms.RinforzoNodi.TagPannNodoCB.Checked = True Then
            ' Each panel check compares one stored value (prc, prt, vjh) with its counterpart (pc,
            ' pt, vjb) and passes on equality.
            If VariabiliGlobali.NE_G_prc >= VariabiliGlobali.NE_G_pc Then
                Me.LBL_TC_NR.Text = "VERIFICA SODDISFATTA"
                Me.LBL_TC_NR.ForeColor = Color.Green
                Me.LBL_TC_NR.Location = New System.Drawing.Point(36, 123)
            Else
                Me.LBL_TC_NR.Text = "VERIFICA NON SODDISFATTA"
                Me.LBL_TC_NR.ForeColor = Color.Red
                Me.LBL_TC_NR.Location = New System.Drawing.Point(26, 123)
            End If

            If VariabiliGlobali.NE_G_prt >= VariabiliGlobali.NE_G_pt Then
                Me.LBL_TT_NR.Text = "VERIFICA SODDISFATTA"
                Me.LBL_TT_NR.ForeColor = Color.Green
                Me.LBL_TT_NR.Location = New System.Drawing.Point(36, 123)
            Else
                Me.LBL_TT_NR.Text = "VERIFICA NON SODDISFATTA"
                Me.LBL_TT_NR.ForeColor = Color.Red
                Me.LBL_TT_NR.Location = New System.Drawing.Point(26, 123)
            End If

            If VariabiliGlobali.NE_G_vjh >= VariabiliGlobali.NE_G_vjb Then
                Me.LBL_TT_R.Text = "VERIFICA SODDISFATTA"
                Me.LBL_TT_R.ForeColor = Color.Green
                Me.LBL_TT_R.Location = New System.Drawing.Point(36, 123)
            Else
                Me.LBL_TT_R.Text = "VERIFICA NON SODDISFATTA"
                Me.LBL_TT_R.ForeColor = Color.Red
                Me.LBL_TT_R.Location = New System.Drawing.Point(26, 123)
            End If

        Else
            ' All three panel labels get the neutral text in black at x 26.
            Me.LBL_TT_R.Text = "CALCOLO NON EFFETTUATO"
            Me.LBL_TT_R.ForeColor = Color.Black
            Me.LBL_TT_R.Location = New System.Drawing.Point(26, 123)
            Me.LBL_TT_NR.Text = "CALCOLO NON EFFETTUATO"
            Me.LBL_TT_NR.ForeColor = Color.Black
            Me.LBL_TT_NR.Location = New System.Drawing.Point(26, 123)
            Me.LBL_TC_NR.Text = "CALCOLO NON EFFETTUATO"
            Me.LBL_TC_NR.ForeColor = Color.Black
            Me.LBL_TC_NR.Location = New System.Drawing.Point(26, 123)
        End If

    End Sub


End Class
