''' <summary>
''' When the form loads, it shows PFMrd_Global and PFMsd_Global to one decimal place, then sets one
''' label to green "satisfied" or red "not satisfied" text by comparing them.
''' </summary>
Public Class DettagliFlessionePilastro

    Private Sub DettagliFlessionePilastro_Load(sender As Object, e As EventArgs) Handles Me.Load
        MrdTB.Text = VariabiliGlobali.PFMrd_Global.ToString("n1")
        MsdTB.Text = VariabiliGlobali.PFMsd_Global.ToString("N1")

        ' Equal values count as satisfied. The longer failure text starts further left, at x 22
        ' rather than 34, on the same row.
        If VariabiliGlobali.PFMrd_Global >= VariabiliGlobali.PFMsd_Global Then
            FlessioneLBL.Visible = True
            FlessioneLBL.ForeColor = Color.Green
            FlessioneLBL.Location = New Point(34, 106)
            FlessioneLBL.Text = "VERIFICA SODDISFATTA"
        Else
            FlessioneLBL.Visible = True
            FlessioneLBL.ForeColor = Color.Red
            FlessioneLBL.Location = New Point(22, 106)
            FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
        End If
    End Sub
End Class
