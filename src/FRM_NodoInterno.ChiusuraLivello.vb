' Handles two form events: on close it clears the Word references, asks each running WORD process
' to close its main window, closes three companion forms and shows MainForm again; on a level
' choice it sets the global factor and resets later steps. Each step has its own empty Try, so one
' failure doesn't stop the rest.
Imports DevComponents.DotNetBar

Partial Public Class FRM_NodoInterno
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub FRM_NodoInterno_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        oNodoInterno = False
        Try
            oDoc = Nothing
            oWord = Nothing
            ' CloseMainWindow only requests closing, so a Word instance showing a dialog may keep
            ' running.
            Dim ProcessArray() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("WORD")
            For Each Process As System.Diagnostics.Process In ProcessArray
                Process.CloseMainWindow()
            Next
        Catch ex As Exception
        End Try
        Try
            RinforzoNodo.Close()
        Catch ex As Exception
        End Try
        Try
            RinforzoNodo2.Close()
        Catch ex As Exception
        End Try
        Try
            RinforzoTaglio.Close()
        Catch ex As Exception
        End Try
        Me.Hide()
        MainForm.Show()
    End Sub

    Private Sub LvLConCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LvLConCB.SelectedIndexChanged
        Try
            If LvLConCB.SelectedItem = "LC1" Then
                ' LC1 gives 1.35, LC2 1.2, LC3 1.0; any other item leaves NFC_Global unchanged.
                NFC_Global = 1.35
            ElseIf LvLConCB.SelectedItem = "LC2" Then
                NFC_Global = 1.2
            ElseIf LvLConCB.SelectedItem = "LC3" Then
                NFC_Global = 1.0
            End If
            ' N2 shows two decimals, so 1.2 is displayed as 1.20 in the current culture's format.
            FattConfTB.Text = NFC_Global.ToString("N2")
            ' A new factor resets the materials step, hides verification output and disables
            ' report generation until those are redone.
            Me.BTN_Materiali.Text = "Definisci..."
            Try
                FRM_NI_Materiali.Close()
            Catch ex As Exception
            End Try
            Me.VerLBL.Visible = False
            Me.DetailsVerificheNodiBT.Visible = False
            Me.GenRelBT.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

End Class
