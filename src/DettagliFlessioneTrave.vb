''' <summary>
''' On load, shows TFMrd_Global and TFMsd_Global with one decimal and a label saying whether the
''' check passes, in green, or fails, in red.
''' </summary>
Public Class DettagliFlessioneTrave

    Private Sub DettagliFlessioneTrave_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' "n1" and "N1" are the same format: group separators and one decimal, in the current
        ' culture.
        Me.MrdTB.Text = VariabiliGlobali.TFMrd_Global.ToString("n1")
        Me.MsdTB.Text = VariabiliGlobali.TFMsd_Global.ToString("N1")
        ' A tie counts as a pass, because the test is greater-or-equal.
        If VariabiliGlobali.TFMrd_Global >= VariabiliGlobali.TFMsd_Global Then
            Me.FlessioneLBL.Visible = True
            Me.FlessioneLBL.ForeColor = Color.Green
            Me.FlessioneLBL.Location = New Point(34, 106)
            Me.FlessioneLBL.Text = "VERIFICA SODDISFATTA"
        Else
            Me.FlessioneLBL.Visible = True
            Me.FlessioneLBL.ForeColor = Color.Red
            Me.FlessioneLBL.Location = New Point(22, 106)
            Me.FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
        End If

    End Sub
End Class
