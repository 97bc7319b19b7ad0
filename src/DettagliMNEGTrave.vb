''' <summary>
''' On load, shows the negated global design and resisting moments to one decimal, then a label:
''' green "satisfied" when the resisting moment is at least the design moment, otherwise red.
''' </summary>
Public Class DettagliMNEGTrave
    Private Sub DettagliMNEGTrave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsdTB.Text = (-1 * TFMsdN_Global).ToString("N1")
        MrdTB.Text = (-1 * TFMrdN_Global).ToString("N1")
        ' Compares the stored, un-negated values, not the displayed ones.
        If TFMrdN_Global >= TFMsdN_Global Then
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
