' Fills two text boxes from the shared PTVrd_Global and PTVsd_Global values when the form loads,
' then shows a green or red verdict label comparing them.
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports System.Drawing.Drawing2D
Imports System.Drawing

Public Class DettagliTaglioPilastro

    Private Sub DettagliTaglioPilastro_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' N1 rounds to one decimal with culture group separators, e.g. 1234.56 shows "1,234.6"
        ' under en-US.
        Me.VrdTB.Text = VariabiliGlobali.PTVrd_Global.ToString("N1")
        Me.VsdTB.Text = VariabiliGlobali.PTVsd_Global.ToString("n1")

        ' Equal values pass, so 50 against 50 gives the green label.
        If VariabiliGlobali.PTVrd_Global >= VariabiliGlobali.PTVsd_Global Then
            Me.TaglioLBL.Visible = True
            Me.TaglioLBL.ForeColor = Color.Green
            Me.TaglioLBL.Location = New Point(34, 106)
            Me.TaglioLBL.Text = "VERIFICA SODDISFATTA"
            Return
        Else
            Me.TaglioLBL.Visible = True
            Me.TaglioLBL.ForeColor = Color.Red
            ' The longer red text starts further left than the green one.
            Me.TaglioLBL.Location = New Point(22, 106)
            Me.TaglioLBL.Text = "VERIFICA NON SODDISFATTA"
            Return
        End If


    End Sub

End Class
