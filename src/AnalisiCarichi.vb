''' <summary>
''' Works out load totals from two grids, one on each tab, and writes them to another form. Rows are
''' added to or removed from the grid on the selected tab. On save, each row's columns 1 to 3 are
''' multiplied and the products are summed. The first tab's total goes to Gk1TB and the second's to
''' Gk2TB, on RinforzoSolaio or RinforzoTrave depending on which flag is set.
''' </summary>
Public Class AnalisiCarichi

    ''' <summary>
    ''' Any tab other than the first one sends the new row to the second grid.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        If SuperTabItem1.IsSelected Then
            DataGridViewX1.Rows.Add()
        Else
            DataGridViewX2.Rows.Add()
        End If


    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' Any exception, such as when there is no current row, is discarded and the grid is left
        ' unchanged.
        Try
            If SuperTabItem1.IsSelected Then
                DataGridViewX1.Rows.Remove(DataGridViewX1.CurrentRow)
            Else
                DataGridViewX2.Rows.Remove(DataGridViewX2.CurrentRow)

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SaveMod_Click(sender As Object, e As EventArgs) Handles SaveMod.Click
        If SuperTabItem1.IsSelected Then

            Dim Rows As Integer
            Dim Somma As Double
            Dim SommaParziale As Double

            Rows = DataGridViewX1.Rows.Count
            Somma = 0
            SommaParziale = 0
            ' The textbox is rewritten after each row, so it ends with the full total. For
            ' example, rows 2×3×1,5 and 1×1×4 give 9 and then 13,00. An empty grid leaves the
            ' textbox untouched.
            For i = 0 To Rows - 1

                ' Dots become commas because ValoreCella parses with the current culture, which
                ' assumes a comma decimal separator.
                DataGridViewX1.Rows(i).Cells(1).Value = Replace(DataGridViewX1.Rows(i).Cells(1).Value, ".", ",")
                DataGridViewX1.Rows(i).Cells(2).Value = Replace(DataGridViewX1.Rows(i).Cells(2).Value, ".", ",")
                DataGridViewX1.Rows(i).Cells(3).Value = Replace(DataGridViewX1.Rows(i).Cells(3).Value, ".", ",")
                SommaParziale = ValoreCella(DataGridViewX1.Rows(i).Cells(1).Value) * ValoreCella(DataGridViewX1.Rows(i).Cells(2).Value) * ValoreCella(DataGridViewX1.Rows(i).Cells(3).Value)
                Somma = Somma + SommaParziale
                ' oRinforzoSolaio is tested first, so if both flags are set only RinforzoSolaio
                ' receives the total.
                If oRinforzoSolaio Then
                    RinforzoSolaio.Gk1TB.Text = Somma.ToString("N2")
                ElseIf oRinforzoTrave Then
                    RinforzoTrave.Gk1TB.Text = Somma.ToString("N2")
                End If
            Next
        End If


        If SuperTabItem2.IsSelected Then
            Dim Rows As Integer
            Dim Somma As Double
            Dim SommaParziale As Double
            Rows = DataGridViewX2.Rows.Count
            Somma = 0
            SommaParziale = 0
            For i = 0 To Rows - 1


                DataGridViewX2.Rows(i).Cells(1).Value = Replace(DataGridViewX2.Rows(i).Cells(1).Value, ".", ",")

                DataGridViewX2.Rows(i).Cells(2).Value = Replace(DataGridViewX2.Rows(i).Cells(2).Value, ".", ",")

                DataGridViewX2.Rows(i).Cells(3).Value = Replace(DataGridViewX2.Rows(i).Cells(3).Value, ".", ",")

                SommaParziale = ValoreCella(DataGridViewX2.Rows(i).Cells(1).Value) * ValoreCella(DataGridViewX2.Rows(i).Cells(2).Value) * ValoreCella(DataGridViewX2.Rows(i).Cells(3).Value)

                Somma = Somma + SommaParziale
                If oRinforzoSolaio Then
                    RinforzoSolaio.Gk2TB.Text = Somma.ToString("N2")

                ElseIf oRinforzoTrave Then
                    RinforzoTrave.Gk2TB.Text = Somma.ToString("N2")

                End If

            Next
            ' The form is hidden only after saving the second tab. Hiding rather than closing
            ' keeps the grid contents.
            Me.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Any value that fails to parse, such as empty or text, yields 0, which makes that row's
    ''' product 0.
    ''' </summary>
    Private Function ValoreCella(v As Object) As Double
        Dim d As Double
        Double.TryParse(Convert.ToString(v), d)
        Return d
    End Function
End Class
