''' <summary>
''' On load, shows the picture matching the section shape chosen on RinforzoPilastro, prints
''' PCNsd_Global and PCNrd_Global to one decimal, and shows a green or red verdict label.
''' </summary>
Public Class DettagliConfinamentoPilastro

    Private Sub DettagliConfinamentoPilastro_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any selection other than "Circolare", including none, shows PictureBox2.
        If RinforzoPilastro.GeomSezCB.SelectedItem = "Circolare" Then

            PictureBox1.Visible = True
            PictureBox2.Visible = False

        Else

            PictureBox1.Visible = False
            PictureBox2.Visible = True

        End If

        NsdTB.Text = PCNsd_Global.ToString("N1")
        ' Every "." is removed from the Nrd text, whereas the Nsd text keeps its formatting
        ' unchanged.
        NrdTB.Text = Replace(PCNrd_Global.ToString("N1"), ".", "")

        ' Equal values count as satisfied.
        If PCNrd_Global >= PCNsd_Global Then

            ConfinamentoLBL.Text = "VERIFICA SODDISFATTA"
            ConfinamentoLBL.ForeColor = Color.Green
            ConfinamentoLBL.Location = New Point(34, 108)
            ConfinamentoLBL.Visible = True

        Else

            ConfinamentoLBL.Text = "VERIFICA NON SODDISFATTA"
            ConfinamentoLBL.ForeColor = Color.Red
            ' Only the x position differs from the satisfied case.
            ConfinamentoLBL.Location = New Point(23, 108)
            ConfinamentoLBL.Visible = True

        End If

    End Sub

End Class
