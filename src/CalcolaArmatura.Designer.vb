<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalcolaArmatura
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
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.NumeroTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.DiametroTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.ConfermaBT = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 15)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(85, 15)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Numero di barre:"
        '
        'NumeroTB
        '
        Me.NumeroTB.Border.Class = "TextBoxBorder"
        Me.NumeroTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumeroTB.Location = New System.Drawing.Point(130, 12)
        Me.NumeroTB.Name = "NumeroTB"
        Me.NumeroTB.Size = New System.Drawing.Size(75, 20)
        Me.NumeroTB.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 41)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(100, 15)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Diametro delle barre:"
        '
        'DiametroTB
        '
        Me.DiametroTB.Border.Class = "TextBoxBorder"
        Me.DiametroTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DiametroTB.Location = New System.Drawing.Point(130, 38)
        Me.DiametroTB.Name = "DiametroTB"
        Me.DiametroTB.Size = New System.Drawing.Size(75, 20)
        Me.DiametroTB.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(211, 41)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(22, 15)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "mm"
        '
        'ConfermaBT
        '
        Me.ConfermaBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ConfermaBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ConfermaBT.Location = New System.Drawing.Point(12, 70)
        Me.ConfermaBT.Name = "ConfermaBT"
        Me.ConfermaBT.Size = New System.Drawing.Size(221, 23)
        Me.ConfermaBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ConfermaBT.TabIndex = 5
        Me.ConfermaBT.Text = "Calcola area"
        '
        'CalcolaArmatura
        '
        Me.AcceptButton = Me.ConfermaBT
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(245, 105)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.NumeroTB)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.DiametroTB)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.ConfermaBT)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CalcolaArmatura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Area armatura"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NumeroTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DiametroTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ConfermaBT As DevComponents.DotNetBar.ButtonX
End Class
