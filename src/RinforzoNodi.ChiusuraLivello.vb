' Handles the form closing and the choice of confidence level. On close it clears the shared Word
' references, asks each WORD process to close, closes the dependent forms and shows the main form
' again. Picking a level sets the shared confidence factor and resets the materials and
' verification controls.
Imports System.Math
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class RinforzoNodi
    Inherits DevComponents.DotNetBar.Office2007Form

    'le ultime quattro righe vanno copiate in tutti i form prinicipali.
    Private Sub RinforzoNodi_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        oRinforzoNodi = False
        Try
            oDoc = Nothing
            oWord = Nothing
            Dim oProcess As Process
            ' CloseMainWindow only requests closing; it affects every process named WORD.
            For Each oProcess In Process.GetProcessesByName("WORD")
                oProcess.CloseMainWindow()
            Next
        Catch ex As Exception
        End Try


        ' Each Close has its own Try, so one failure does not skip the rest.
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
            ' Example: "LC2" sets 1.2, shown as "1.20"; other items leave NFC_Global unchanged.
            If LvLConCB.SelectedItem = "LC1" Then
                NFC_Global = 1.35
            ElseIf LvLConCB.SelectedItem = "LC2" Then
                NFC_Global = 1.2
            ElseIf LvLConCB.SelectedItem = "LC3" Then
                NFC_Global = 1
            End If
            FattConfTB.Text = NFC_Global.ToString("N2")

            ' A new factor hides earlier verification results and disables GenRelBT.
            BTN_Materiali.Text = "Definisci..."

            Try
                FRM_NE_Materiali.Close()
            Catch ex As Exception
            End Try

            VerLBL.Visible = False
            DetailsVerificheNodiBT.Visible = False
            GenRelBT.Enabled = False
        Catch ex As Exception
        End Try


    End Sub


End Class
