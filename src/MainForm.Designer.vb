<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SolaioBT = New DevComponents.DotNetBar.ButtonX()
        Me.TraveBT = New DevComponents.DotNetBar.ButtonX()
        Me.PilastroBT = New DevComponents.DotNetBar.ButtonX()
        Me.NodoBT = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'SolaioBT
        '
        Me.SolaioBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SolaioBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SolaioBT.Location = New System.Drawing.Point(12, 12)
        Me.SolaioBT.Name = "SolaioBT"
        Me.SolaioBT.Size = New System.Drawing.Size(260, 40)
        Me.SolaioBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SolaioBT.TabIndex = 0
        Me.SolaioBT.Text = "Solaio"
        '
        'TraveBT
        '
        Me.TraveBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TraveBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TraveBT.Location = New System.Drawing.Point(12, 58)
        Me.TraveBT.Name = "TraveBT"
        Me.TraveBT.Size = New System.Drawing.Size(260, 40)
        Me.TraveBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TraveBT.TabIndex = 1
        Me.TraveBT.Text = "Trave"
        '
        'PilastroBT
        '
        Me.PilastroBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PilastroBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.PilastroBT.Location = New System.Drawing.Point(12, 104)
        Me.PilastroBT.Name = "PilastroBT"
        Me.PilastroBT.Size = New System.Drawing.Size(260, 40)
        Me.PilastroBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PilastroBT.TabIndex = 2
        Me.PilastroBT.Text = "Pilastro"
        '
        'NodoBT
        '
        Me.NodoBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NodoBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.NodoBT.Location = New System.Drawing.Point(12, 150)
        Me.NodoBT.Name = "NodoBT"
        Me.NodoBT.Size = New System.Drawing.Size(260, 40)
        Me.NodoBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.NodoBT.TabIndex = 3
        Me.NodoBT.Text = "Nodo"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 196)
        Me.Controls.Add(Me.SolaioBT)
        Me.Controls.Add(Me.TraveBT)
        Me.Controls.Add(Me.PilastroBT)
        Me.Controls.Add(Me.NodoBT)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rinforzo con FRP - elemento da verificare"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SolaioBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TraveBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PilastroBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents NodoBT As DevComponents.DotNetBar.ButtonX
End Class
