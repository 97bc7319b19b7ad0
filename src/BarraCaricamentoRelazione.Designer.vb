<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BarraCaricamentoRelazione
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BarraCaricamentoRelazione))
        Me.PBRelazione = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'PBRelazione
        '
        '
        '
        '
        Me.PBRelazione.BackgroundStyle.Class = ""
        Me.PBRelazione.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PBRelazione.Location = New System.Drawing.Point(12, 52)
        Me.PBRelazione.Name = "PBRelazione"
        Me.PBRelazione.Size = New System.Drawing.Size(321, 23)
        Me.PBRelazione.TabIndex = 0
        Me.PBRelazione.Text = "ProgressBarX1"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(21, 14)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(303, 23)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Si prega di attendere... il software sta generando la relazione."
        '
        'BarraCaricamentoRelazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(349, 92)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.PBRelazione)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BarraCaricamentoRelazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caricamento in corso"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBRelazione As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
