''' <summary>
''' The start window: one button for each element. The element screens hide this window in their
''' own Load and show it again when they close.
''' </summary>
Public Class MainForm

    Private Sub SolaioBT_Click(sender As Object, e As EventArgs) Handles SolaioBT.Click
        RinforzoSolaio.Show()
    End Sub

    Private Sub TraveBT_Click(sender As Object, e As EventArgs) Handles TraveBT.Click
        RinforzoTrave.Show()
    End Sub

    Private Sub PilastroBT_Click(sender As Object, e As EventArgs) Handles PilastroBT.Click
        RinforzoPilastro.Show()
    End Sub

    Private Sub NodoBT_Click(sender As Object, e As EventArgs) Handles NodoBT.Click
        ' SceltaNodo does not hide this window itself.
        Me.Hide()
        SceltaNodo.Show()
    End Sub
End Class
