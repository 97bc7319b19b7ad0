' Loads a bundled example column into the reinforcement form when its menu item is clicked. The
' handler triggers the New menu item, makes sure a save folder under My Documents exists, and
' reads the example file line by line into a string array. It then copies fixed positions into the
' main inputs. Three flags at positions 18 to 20 decide which of the flexure, shear and
' confinement sub-forms are filled, and each filled sub-form has its save button pressed. Any
' exception along the way ends in one invalid-file message.
Imports System.IO

Partial Public Class RinforzoPilastro
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub PilastroN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PilastroN1ToolStripMenuItem.Click
        Try
            ' Clicking New first means that handler runs before any example value is written.
            NuovoToolStripMenuItem.PerformClick()
            Dim folder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

            ' CreateDirectory also creates every missing intermediate folder, so the full path
            ' exists afterwards.
            If Not Directory.Exists(folder + "\Minoza\Velvodor Concrete\Salvataggi") Then
                Directory.CreateDirectory(folder + "\Minoza\Velvodor Concrete\Salvataggi")
            End If

            Dim column() As String = Nothing
            Dim line As String = ""
            ' The path is relative to the application folder. If the file is absent, the
            ' StreamReader constructor throws, and the Catch shows the invalid-file message.
            Dim sPath As String = My.Application.Info.DirectoryPath & "\bin\examples\Pilastro1.velvodor"
            Dim file As New StreamReader(sPath)
            Dim i As Integer
            ' Peek returns -1 at end of file. Each line grows the array by one with ReDim
            ' Preserve, so column(i) holds line i counting from zero. An empty file leaves column
            ' as Nothing, and UBound below then throws into the Catch.
            Do While file.Peek <> -1
                line = file.ReadLine
                ReDim Preserve column(i)
                column(i) = line
                i += 1
            Loop
            file.Close()

            ' The lines are only echoed to the console, and the form is not affected.
            For i = 0 To UBound(column)
                Console.WriteLine(column(i))
            Next

            ' Positions 0 to 17 always carry the common section and material data. Each text box
            ' takes focus right after its text is set, so focus moves through the boxes in this
            ' order.
            LvLConCB.SelectedItem = column(0)
            GeomSezCB.SelectedItem = column(1)
            NsdTB.Text = column(2)
            NsdTB.Focus()
            MsdTB.Text = column(3)
            MsdTB.Focus()
            VsdTB.Text = column(4)
            VsdTB.Focus()
            BaseConfTB.Text = column(5)
            BaseConfTB.Focus()
            HConfTB.Text = column(6)
            HConfTB.Focus()
            RCurvConfinTB.Text = column(7)
            RCurvConfinTB.Focus()
            CopTB.Text = column(8)
            CopTB.Focus()
            DiamTB.Text = column(9)
            DiamTB.Focus()
            fcmTB.Text = column(10)
            fcmTB.Focus()
            AreaArmSupTB.Text = column(11)
            AreaArmSupTB.Focus()
            AreaArmInfTB.Text = column(12)
            AreaArmInfTB.Focus()
            AStaffeTB.Text = column(13)
            AStaffeTB.Focus()
            alphaTB.Text = column(14)
            alphaTB.Focus()
            sTB.Text = column(15)
            sTB.Focus()
            fymTB.Text = column(16)
            fymTB.Focus()
            EsTB.Text = column(17)
            EsTB.Focus()


            ' CBool on a string accepts "True"/"False" or a numeric string, and any other text
            ' throws into the Catch. These three flags fix where every later block starts.
            SelRinfFlessione.Checked = CBool(column(18))
            SelRinfTaglio.Checked = CBool(column(19))
            SelRinfConfin.Checked = CBool(column(20))

            ' The flexure block takes 7 lines, 21 to 27, so whatever follows starts at 28 when it
            ' is present and at 21 when it is not.
            If SelRinfFlessione.Checked Then
                RinforzoFlessione.TipRinfCB.SelectedItem = column(21)
                RinforzoFlessione.MatRinfCB.SelectedItem = column(22)
                RinforzoFlessione.ProdCB.SelectedItem = column(23)
                RinforzoFlessione.EsposCB.SelectedItem = column(24)
                RinforzoFlessione.bfTB.Text = column(25)
                RinforzoFlessione.nsTB.Text = column(26)
                RinforzoFlessione.lbTB.Text = column(27)
                ' The sub-form's save button is clicked only after all its fields are filled, so
                ' its own handler sees the loaded values.
                RinforzoFlessione.SaveFlessBT.PerformClick()

            End If

            ' The shear block takes 12 lines: 28 to 39 after a flexure block, otherwise 21 to 32.
            If SelRinfTaglio.Checked And SelRinfFlessione.Checked Then

                RinforzoTaglio.TipRinfCB.SelectedItem = column(28)
                RinforzoTaglio.MatRinfCB.SelectedItem = column(29)
                RinforzoTaglio.ProdCB.SelectedItem = column(30)
                RinforzoTaglio.EsposCB.SelectedItem = column(31)
                RinforzoTaglio.DisposCB.SelectedItem = column(32)
                RinforzoTaglio.Dispos2CB.SelectedItem = column(33)
                RinforzoTaglio.bfTB.Text = column(34)
                RinforzoTaglio.nsTB.Text = column(35)
                RinforzoTaglio.lbTB.Text = column(36)
                RinforzoTaglio.betaTB.Text = column(37)
                RinforzoTaglio.hwTBB.Text = column(38)
                RinforzoTaglio.PassoTB.Text = column(39)
                RinforzoTaglio.SaveVBT.PerformClick()

            ElseIf SelRinfTaglio.Checked And Not SelRinfFlessione.Checked Then

                RinforzoTaglio.TipRinfCB.SelectedItem = column(21)
                RinforzoTaglio.MatRinfCB.SelectedItem = column(22)
                RinforzoTaglio.ProdCB.SelectedItem = column(23)
                RinforzoTaglio.EsposCB.SelectedItem = column(24)
                RinforzoTaglio.DisposCB.SelectedItem = column(25)
                RinforzoTaglio.Dispos2CB.SelectedItem = column(26)
                RinforzoTaglio.bfTB.Text = column(27)
                RinforzoTaglio.nsTB.Text = column(28)
                RinforzoTaglio.lbTB.Text = column(29)
                RinforzoTaglio.betaTB.Text = column(30)
                RinforzoTaglio.hwTBB.Text = column(31)
                RinforzoTaglio.PassoTB.Text = column(32)
                RinforzoTaglio.SaveVBT.PerformClick()

            End If

            ' The confinement block takes 9 lines, and its start is 21 plus the sizes of the
            ' blocks before it. With all three blocks it starts at 21+7+12 = 40. With flexure only
            ' it starts at 28, with shear only at 21+12 = 33, and alone at 21.
            If SelRinfConfin.Checked And SelRinfFlessione.Checked And SelRinfTaglio.Checked Then

                RinforzoConfinamento.TipRinfCB.SelectedItem = column(40)
                RinforzoConfinamento.MatRinfCB.SelectedItem = column(41)
                RinforzoConfinamento.ProdCB.SelectedItem = column(42)
                RinforzoConfinamento.EsposCB.SelectedItem = column(43)
                RinforzoConfinamento.DisposCB.SelectedItem = column(44)
                RinforzoConfinamento.bfTB.Text = column(45)
                RinforzoConfinamento.nsTB.Text = column(46)
                RinforzoConfinamento.PassoTB.Text = column(47)
                RinforzoConfinamento.IncTB.Text = column(48)
                RinforzoConfinamento.SaveConfinBT.PerformClick()

            ElseIf SelRinfConfin.Checked And SelRinfFlessione.Checked And Not SelRinfTaglio.Checked Then

                RinforzoConfinamento.TipRinfCB.SelectedItem = column(28)
                RinforzoConfinamento.MatRinfCB.SelectedItem = column(29)
                RinforzoConfinamento.ProdCB.SelectedItem = column(30)
                RinforzoConfinamento.EsposCB.SelectedItem = column(31)
                RinforzoConfinamento.DisposCB.SelectedItem = column(32)
                RinforzoConfinamento.bfTB.Text = column(33)
                RinforzoConfinamento.nsTB.Text = column(34)
                RinforzoConfinamento.PassoTB.Text = column(35)
                RinforzoConfinamento.IncTB.Text = column(36)
                RinforzoConfinamento.SaveConfinBT.PerformClick()

            ElseIf SelRinfConfin.Checked And Not SelRinfFlessione.Checked And SelRinfTaglio.Checked Then

                RinforzoConfinamento.TipRinfCB.SelectedItem = column(33)
                RinforzoConfinamento.MatRinfCB.SelectedItem = column(34)
                RinforzoConfinamento.ProdCB.SelectedItem = column(35)
                RinforzoConfinamento.EsposCB.SelectedItem = column(36)
                RinforzoConfinamento.DisposCB.SelectedItem = column(37)
                RinforzoConfinamento.bfTB.Text = column(38)
                RinforzoConfinamento.nsTB.Text = column(39)
                RinforzoConfinamento.PassoTB.Text = column(40)
                RinforzoConfinamento.IncTB.Text = column(41)
                RinforzoConfinamento.SaveConfinBT.PerformClick()

            ElseIf SelRinfConfin.Checked And Not SelRinfFlessione.Checked And Not SelRinfTaglio.Checked Then

                RinforzoConfinamento.TipRinfCB.SelectedItem = column(21)
                RinforzoConfinamento.MatRinfCB.SelectedItem = column(22)
                RinforzoConfinamento.ProdCB.SelectedItem = column(23)
                RinforzoConfinamento.EsposCB.SelectedItem = column(24)
                RinforzoConfinamento.DisposCB.SelectedItem = column(25)
                RinforzoConfinamento.bfTB.Text = column(26)
                RinforzoConfinamento.nsTB.Text = column(27)
                RinforzoConfinamento.PassoTB.Text = column(28)
                RinforzoConfinamento.IncTB.Text = column(29)
                RinforzoConfinamento.SaveConfinBT.PerformClick()

            End If

            ' The last line of the file always goes to this box, whatever blocks came before. So
            ' the value must come after the final block, and a file shorter than the indexes used
            ' above throws first.
            AslTB.Text = column(UBound(column))

        Catch ex As Exception
            ' Controls assigned before the failing line keep their new values, because nothing is
            ' rolled back.
            MessageBox.Show("Il file selezionato non è valido", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

End Class
