''' <summary>
''' Form where the user picks one of two node kinds with two check boxes that are kept mutually
''' exclusive. OK opens the matching form and hides this one, and clicking either picture selects
''' its box.
''' </summary>
Public Class SceltaNodo

    Private Sub OkBT_Click(sender As Object, e As EventArgs) Handles OkBT.Click

        ' If neither box is checked, OK does nothing and this form stays visible.
        If NACB.Checked = True Then
            RinforzoNodi.Show()
            Me.Hide()
        ElseIf NICB.Checked = True Then
            FRM_NodoInterno.Show()
            Me.Hide()
        End If

    End Sub

    Private Sub NACB_CheckedChanged(sender As Object, e As EventArgs) Handles NACB.CheckedChanged
        ' Only checking clears the other box, so unchecking leaves both clear.
        If NACB.Checked = True Then
            NICB.Checked = False
        End If
    End Sub

    Private Sub NICB_CheckedChanged(sender As Object, e As EventArgs) Handles NICB.CheckedChanged
        If NICB.Checked = True Then
            NACB.Checked = False
        End If
    End Sub

    Private Sub SceltaNodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting with NACB checked gives OK a target.
        NACB.Checked = True
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Setting Checked raises NACB_CheckedChanged, which clears NICB.
        NACB.Checked = True
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        NICB.Checked = True
    End Sub
End Class
