''' <summary>
''' On load, shows TTVrd_Global and TTVsd_Global to one decimal and colours the verdict label green
''' when TTVrd_Global is at least TTVsd_Global, otherwise red.
''' </summary>
Public Class DettagliTaglioTrave
    Private Sub DettagliTaglioTrave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VrdTB.Text = TTVrd_Global.ToString("N1")
        VsdTB.Text = TTVsd_Global.ToString("n1")
        ' Equal values count as satisfied.
        If TTVrd_Global >= TTVsd_Global Then
            TaglioLBL.Visible = True
            TaglioLBL.ForeColor = Color.Green
            TaglioLBL.Location = New Point(34, 106)
            TaglioLBL.Text = "VERIFICA SODDISFATTA"
        Else
            TaglioLBL.Visible = True
            TaglioLBL.ForeColor = Color.Red
            ' This is 12 pixels left of the satisfied position, for the longer text.
            TaglioLBL.Location = New Point(22, 106)
            TaglioLBL.Text = "VERIFICA NON SODDISFATTA"
        End If

    End Sub
End Class
