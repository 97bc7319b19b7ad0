''' <summary>
''' On load, shows the global design-point moments Msd, Mcr and Mrd to one decimal place and marks
''' the bending check as satisfied when Msd does not exceed Mrd, otherwise as failed; Mcr is only
''' displayed.
''' </summary>
Public Class DettagliFlessioneSolaio



    Private Sub DettagliFlessione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Visualizza i valori dei momenti al Design Point:
        MsdTB.Text = VariabiliGlobali.SFMsd_Global.ToString("N1")
        McrTB.Text = VariabiliGlobali.SFMcr_Global.ToString("N1")
        MrdTB.Text = VariabiliGlobali.SFMrd_Global.ToString("N1")

        'Verifica della resistenza a flessione:
        If VariabiliGlobali.SFMsd_Global <= VariabiliGlobali.SFMrd_Global Then
            FlessioneLBL.Text = "VERIFICA SODDISFATTA"
            FlessioneLBL.ForeColor = Drawing.Color.Green
            FlessioneLBL.Location = New Point(56, 136)
        ElseIf VariabiliGlobali.SFMsd_Global > VariabiliGlobali.SFMrd_Global Then
            FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
            FlessioneLBL.ForeColor = Drawing.Color.Red
            ' The longer failure text starts 8 pixels further left, at x 48 instead of 56.
            FlessioneLBL.Location = New Point(48, 136)

        End If
    End Sub

End Class
