Imports DevComponents.DotNetBar

''' <summary>
''' Dialog for the confinement wrap of a column. It writes the PC globals that the column's
''' confinement check reads. Saving hides the dialog, so the column screen can read its choices
''' when it saves a file.
''' </summary>
Public Class RinforzoConfinamento

    Private Sub RinforzoConfinamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            EsposCB.Items.Add("Interna")
            EsposCB.Items.Add("Esterna")
            EsposCB.Items.Add("Ambiente aggressivo")
            EsposCB.SelectedItem = EsposCB.Items(0)
            DisposCB.Items.Add("Continuo")
            DisposCB.Items.Add("Discontinuo")
            DisposCB.SelectedItem = DisposCB.Items(0)
            ' Each selection fills the next list at once: type, materials, products, properties.
            RiempiCatalogo(TipRinfCB, "tiprinfT")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TipRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipRinfCB.SelectedIndexChanged
        Try
            RiempiCatalogo(MatRinfCB, "matrinf_" & TipRinfCB.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MatRinfCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MatRinfCB.SelectedIndexChanged
        Try
            RiempiProdotti(ProdCB, TipRinfCB.SelectedItem, MatRinfCB.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the product's properties (name|Ef|ffk|tf|epsfk in propmeccrinf) and copies them to
    ''' the column's confinement globals.
    ''' </summary>
    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged
        Try
            MostraProprieta(ProdCB.SelectedItem, EfTB, ffkTB, tfTB, epsfkTB)
            PCEf_Global = Convert.ToDouble(EfTB.Text)
            PCffk_Global = Convert.ToDouble(ffkTB.Text)
            PCtf_Global = Convert.ToDouble(tfTB.Text)
            PCepsfk_Global = Convert.ToDouble(epsfkTB.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DisposCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisposCB.SelectedIndexChanged
        ' As in RinforzoTaglio: a continuous wrap has its pitch equal to the width, locked; a
        ' discontinuous one clears the pitch so that it is entered.
        If DisposCB.SelectedItem = "Continuo" Then
            PassoTB.Enabled = False
            PassoTB.Text = bfTB.Text
        Else
            PassoTB.Enabled = True
            PassoTB.Text = ""
        End If
    End Sub

    Private Sub bfTB_TextChanged(sender As Object, e As EventArgs) Handles bfTB.TextChanged
        If DisposCB.SelectedItem = "Continuo" Then PassoTB.Text = bfTB.Text
    End Sub

    ''' <summary>
    ''' Copies the choices to the column's globals and screen, then hides the dialog. If a
    ''' conversion fails, the "fill in empty fields" message is shown and the dialog stays open.
    ''' </summary>
    Private Sub SaveConfinBT_Click(sender As Object, e As EventArgs) Handles SaveConfinBT.Click
        Try
            bfTB.Text = Replace(bfTB.Text, ".", ",")
            nsTB.Text = Replace(nsTB.Text, ".", ",")
            PassoTB.Text = Replace(PassoTB.Text, ".", ",")
            IncTB.Text = Replace(IncTB.Text, ".", ",")
            PCbf_Global = Convert.ToDouble(bfTB.Text)
            PCns_Global = Convert.ToDouble(nsTB.Text)
            PCpf_Global = Convert.ToDouble(PassoTB.Text)
            PCalphaf_Global = Convert.ToDouble(IncTB.Text)
            PCContinuo = (DisposCB.SelectedItem = "Continuo")
            PCeta_Global = FattoreAmbientale(EsposCB.SelectedItem, MatRinfCB.SelectedItem)

            RinforzoPilastro.ModRinfConfin.Text = "Modifica"
            RinforzoPilastro.ModRinfConfin.Visible = True
            RinforzoPilastro.SelRinfConfin.Location = New Point(22, 70)
            RinforzoPilastro.VerConfinBT.Enabled = True
            RinforzoPilastro.ConfinLBL.Visible = False
            RinforzoPilastro.DetailsConfinBT.Visible = False

            ' Hide keeps the entered values and does not raise Closed, so the column's check box
            ' stays checked.
            Me.Hide()
        Catch ex As Exception
            Me.TopMost = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")
        End Try
    End Sub

    ''' <summary>Closing unchecks the column's selection check box.</summary>
    Private Sub RinforzoConfinamento_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        If oRinforzoPilastro = True Then
            RinforzoPilastro.SelRinfConfin.Checked = False
        End If
    End Sub

End Class
