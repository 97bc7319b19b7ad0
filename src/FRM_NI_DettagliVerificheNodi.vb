''' <summary>
''' Shows the results of joint checks whose values are already held in shared NI_G_ variables. When
''' the form loads, it reads two checkboxes on the FRM_NodoInterno form. For each ticked checkbox,
''' it fills text boxes with the values and colours the matching result labels green or red. A check
''' passes when the first value of its pair is at least the second, so equal values count as
''' satisfied. When a checkbox is clear, its labels say no calculation was made, and its text boxes
''' are left unchanged.
''' </summary>
Public Class FRM_NI_DettagliVerificheNodi



    Private Sub DettagliVerificheNodi_Load(sender As Object, e As EventArgs) Handles Me.Load

        If FRM_NodoInterno.AzTampCB.Checked = True Then
            ' The N1 format gives one decimal with group separators in the current culture:
            ' 1234.56 shows as "1,234.6" under en-US.
            Me.HrdTB.Text = NI_G_PAR_Hrd.ToString("N1")
            Me.HxTB.Text = NI_G_PA_Hed.ToString("N1")
        End If

        If FRM_NodoInterno.TagPannNodoCB.Checked Then
            Me.TB_pc.Text = NI_G_pc.ToString("N2")
            Me.TB_pcr.Text = NI_G_prc.ToString("N2")
            Me.TB_NR_pt.Text = NI_G_pt.ToString("N2")
            Me.TB_NR_ptr.Text = NI_G_prt.ToString("N2")
            ' The reinforced pair shows vjb in the pt box and vjh in the ptr box, which is the
            ' same pair tested for LBL_TT_R below.
            Me.TB_R_pt.Text = NI_G_vjb.ToString("N2")
            Me.TB_R_ptr.Text = NI_G_vjh.ToString("N2")

        End If


        'NODO NON RINFORZATO

        If FRM_NodoInterno.AzTampCB.Checked = True Then
            ' Equality passes: Hrd 50.0 against Hed 50.0 gives the green label.
            If NI_G_PAR_Hrd >= NI_G_PA_Hed Then
                Me.AzTampLBL.Text = "VERIFICA SODDISFATTA"
                Me.AzTampLBL.ForeColor = Color.Green
                Me.AzTampLBL.Location = New Point(288, 112)
            Else
                Me.AzTampLBL.Text = "VERIFICA NON SODDISFATTA"
                Me.AzTampLBL.ForeColor = Color.Red
                ' The longer failure and not-calculated texts start 10 pixels further left than
                ' the success text.
                Me.AzTampLBL.Location = New Point(278, 112)
            End If
        Else
            Me.AzTampLBL.Text = "CALCOLO NON EFFETTUATO"
            Me.AzTampLBL.ForeColor = Color.Black
            Me.AzTampLBL.Location = New Point(278, 112)
        End If

        If FRM_NodoInterno.TagPannNodoCB.Checked = True Then
            If NI_G_prc >= NI_G_pc Then
                Me.LBL_TC_NR.Text = "VERIFICA SODDISFATTA"
                Me.LBL_TC_NR.ForeColor = Color.Green
                Me.LBL_TC_NR.Location = New Point(36, 123)
            Else
                Me.LBL_TC_NR.Text = "VERIFICA NON SODDISFATTA"
                Me.LBL_TC_NR.ForeColor = Color.Red
                Me.LBL_TC_NR.Location = New Point(26, 123)
            End If

            If NI_G_prt >= NI_G_pt Then
                Me.LBL_TT_NR.Text = "VERIFICA SODDISFATTA"
                Me.LBL_TT_NR.ForeColor = Color.Green
                Me.LBL_TT_NR.Location = New Point(36, 123)
            Else
                Me.LBL_TT_NR.Text = "VERIFICA NON SODDISFATTA"
                Me.LBL_TT_NR.ForeColor = Color.Red
                Me.LBL_TT_NR.Location = New Point(26, 123)
            End If

            'NODO RINFORZATO
            'TAGLIO TRAZIONE

            If NI_G_vjh >= NI_G_vjb Then
                Me.LBL_TT_R.Text = "VERIFICA SODDISFATTA"
                Me.LBL_TT_R.ForeColor = Color.Green
                Me.LBL_TT_R.Location = New Point(36, 123)
            Else
                Me.LBL_TT_R.Text = "VERIFICA NON SODDISFATTA"
                Me.LBL_TT_R.ForeColor = Color.Red
                Me.LBL_TT_R.Location = New Point(26, 123)
            End If

        Else
            ' With the panel check off, all three shear labels are reset.
            Me.LBL_TT_R.Text = "CALCOLO NON EFFETTUATO"
            Me.LBL_TT_R.ForeColor = Color.Black
            Me.LBL_TT_R.Location = New Point(26, 123)

            Me.LBL_TT_NR.Text = "CALCOLO NON EFFETTUATO"
            Me.LBL_TT_NR.ForeColor = Color.Black
            Me.LBL_TT_NR.Location = New Point(26, 123)

            Me.LBL_TC_NR.Text = "CALCOLO NON EFFETTUATO"
            Me.LBL_TC_NR.ForeColor = Color.Black
            Me.LBL_TC_NR.Location = New Point(26, 123)

        End If

    End Sub
End Class
