Imports System.ComponentModel
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DettagliFlessionePilastro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DettagliFlessionePilastro))
        GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        FlessioneLBL = New DevComponents.DotNetBar.LabelX()
        MrdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        LabelX10 = New DevComponents.DotNetBar.LabelX()
        LabelX6 = New DevComponents.DotNetBar.LabelX()
        MsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        LabelX5 = New DevComponents.DotNetBar.LabelX()
        LabelX9 = New DevComponents.DotNetBar.LabelX()
        LabelX3 = New DevComponents.DotNetBar.LabelX()
        LabelX8 = New DevComponents.DotNetBar.LabelX()
        LabelX4 = New DevComponents.DotNetBar.LabelX()
        LabelX11 = New DevComponents.DotNetBar.LabelX()
        LabelX7 = New DevComponents.DotNetBar.LabelX()
        LabelX2 = New DevComponents.DotNetBar.LabelX()
        LabelX1 = New DevComponents.DotNetBar.LabelX()
        PictureBox1 = New PictureBox()
        GroupPanel1.SuspendLayout()
        CType(PictureBox1, ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' GroupPanel1
        ' 
        GroupPanel1.CanvasColor = SystemColors.Control
        GroupPanel1.ColorSchemeStyle = eDotNetBarStyle.Office2007
        GroupPanel1.Controls.Add(FlessioneLBL)
        GroupPanel1.Controls.Add(MrdTB)
        GroupPanel1.Controls.Add(LabelX10)
        GroupPanel1.Controls.Add(LabelX6)
        GroupPanel1.Controls.Add(MsdTB)
        GroupPanel1.Controls.Add(LabelX5)
        GroupPanel1.Controls.Add(LabelX9)
        GroupPanel1.Controls.Add(LabelX3)
        GroupPanel1.Controls.Add(LabelX8)
        GroupPanel1.Controls.Add(LabelX4)
        GroupPanel1.Controls.Add(LabelX11)
        GroupPanel1.Controls.Add(LabelX7)
        GroupPanel1.Controls.Add(LabelX2)
        GroupPanel1.Controls.Add(LabelX1)
        GroupPanel1.DrawTitleBox = False
        GroupPanel1.Location = New Point(15, 277)
        GroupPanel1.Name = "GroupPanel1"
        GroupPanel1.Size = New Size(214, 154)
        GroupPanel1.Style.BackColor = Color.White
        GroupPanel1.Style.BackColor2 = Color.White
        GroupPanel1.Style.BackColorGradientAngle = 90
        GroupPanel1.Style.BorderBottom = eStyleBorderType.Solid
        GroupPanel1.Style.BorderBottomWidth = 1
        GroupPanel1.Style.BorderColorSchemePart = eColorSchemePart.BarDockedBorder
        GroupPanel1.Style.BorderLeft = eStyleBorderType.Solid
        GroupPanel1.Style.BorderLeftWidth = 1
        GroupPanel1.Style.BorderRight = eStyleBorderType.Solid
        GroupPanel1.Style.BorderRightWidth = 1
        GroupPanel1.Style.BorderTop = eStyleBorderType.Solid
        GroupPanel1.Style.BorderTopWidth = 1
        GroupPanel1.Style.Class = ""
        GroupPanel1.Style.CornerDiameter = 4
        GroupPanel1.Style.CornerType = eCornerType.Rounded
        GroupPanel1.Style.TextAlignment = eStyleTextAlignment.Center
        GroupPanel1.Style.TextColorSchemePart = eColorSchemePart.PanelText
        GroupPanel1.Style.TextLineAlignment = eStyleTextAlignment.Near
        GroupPanel1.StyleMouseDown.Class = ""
        GroupPanel1.StyleMouseDown.CornerType = eCornerType.Square
        GroupPanel1.StyleMouseOver.Class = ""
        GroupPanel1.StyleMouseOver.CornerType = eCornerType.Square
        GroupPanel1.TabIndex = 4
        GroupPanel1.Text = "Verifica a flessione"
        ' 
        ' FlessioneLBL
        ' 
        FlessioneLBL.AutoSize = True
        FlessioneLBL.BackgroundStyle.Class = ""
        FlessioneLBL.BackgroundStyle.CornerType = eCornerType.Square
        FlessioneLBL.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FlessioneLBL.Location = New Point(34, 105)
        FlessioneLBL.Name = "FlessioneLBL"
        FlessioneLBL.Size = New Size(137, 15)
        FlessioneLBL.TabIndex = 2
        FlessioneLBL.Text = "VERIFICA SODDISFATTA"
        FlessioneLBL.Visible = False
        ' 
        ' MrdTB
        ' 
        MrdTB.Border.Class = "TextBoxBorder"
        MrdTB.Border.CornerType = eCornerType.Square
        MrdTB.Enabled = False
        MrdTB.Location = New Point(65, 41)
        MrdTB.Name = "MrdTB"
        MrdTB.Size = New Size(75, 20)
        MrdTB.TabIndex = 1
        ' 
        ' LabelX10
        ' 
        LabelX10.AutoSize = True
        LabelX10.BackgroundStyle.Class = ""
        LabelX10.BackgroundStyle.CornerType = eCornerType.Square
        LabelX10.Font = New Font("Microsoft Sans Serif", 6F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelX10.Location = New Point(77, 79)
        LabelX10.Name = "LabelX10"
        LabelX10.Size = New Size(13, 12)
        LabelX10.TabIndex = 0
        LabelX10.Text = "Rd"
        ' 
        ' LabelX6
        ' 
        LabelX6.AutoSize = True
        LabelX6.BackgroundStyle.Class = ""
        LabelX6.BackgroundStyle.CornerType = eCornerType.Square
        LabelX6.Font = New Font("Microsoft Sans Serif", 6F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelX6.Location = New Point(41, 48)
        LabelX6.Name = "LabelX6"
        LabelX6.Size = New Size(13, 12)
        LabelX6.TabIndex = 0
        LabelX6.Text = "Rd"
        ' 
        ' MsdTB
        ' 
        MsdTB.Border.Class = "TextBoxBorder"
        MsdTB.Border.CornerType = eCornerType.Square
        MsdTB.Enabled = False
        MsdTB.Location = New Point(65, 15)
        MsdTB.Name = "MsdTB"
        MsdTB.Size = New Size(75, 20)
        MsdTB.TabIndex = 1
        ' 
        ' LabelX5
        ' 
        LabelX5.AutoSize = True
        LabelX5.BackgroundStyle.Class = ""
        LabelX5.BackgroundStyle.CornerType = eCornerType.Square
        LabelX5.Location = New Point(146, 42)
        LabelX5.Name = "LabelX5"
        LabelX5.Size = New Size(16, 15)
        LabelX5.TabIndex = 0
        LabelX5.Text = "kN"
        ' 
        ' LabelX9
        ' 
        LabelX9.AutoSize = True
        LabelX9.BackgroundStyle.Class = ""
        LabelX9.BackgroundStyle.CornerType = eCornerType.Square
        LabelX9.Font = New Font("Microsoft Sans Serif", 6F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelX9.Location = New Point(118, 79)
        LabelX9.Name = "LabelX9"
        LabelX9.Size = New Size(12, 12)
        LabelX9.TabIndex = 0
        LabelX9.Text = "Sd"
        ' 
        ' LabelX3
        ' 
        LabelX3.AutoSize = True
        LabelX3.BackgroundStyle.Class = ""
        LabelX3.BackgroundStyle.CornerType = eCornerType.Square
        LabelX3.Font = New Font("Microsoft Sans Serif", 6F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelX3.Location = New Point(42, 22)
        LabelX3.Name = "LabelX3"
        LabelX3.Size = New Size(12, 12)
        LabelX3.TabIndex = 0
        LabelX3.Text = "Sd"
        ' 
        ' LabelX8
        ' 
        LabelX8.AutoSize = True
        LabelX8.BackgroundStyle.Class = ""
        LabelX8.BackgroundStyle.CornerType = eCornerType.Square
        LabelX8.Location = New Point(68, 73)
        LabelX8.Name = "LabelX8"
        LabelX8.Size = New Size(12, 15)
        LabelX8.TabIndex = 0
        LabelX8.Text = "M"
        ' 
        ' LabelX4
        ' 
        LabelX4.AutoSize = True
        LabelX4.BackgroundStyle.Class = ""
        LabelX4.BackgroundStyle.CornerType = eCornerType.Square
        LabelX4.Location = New Point(31, 42)
        LabelX4.Name = "LabelX4"
        LabelX4.Size = New Size(29, 15)
        LabelX4.TabIndex = 0
        LabelX4.Text = "M     :"
        ' 
        ' LabelX11
        ' 
        LabelX11.AutoSize = True
        LabelX11.BackgroundStyle.Class = ""
        LabelX11.BackgroundStyle.CornerType = eCornerType.Square
        LabelX11.Location = New Point(95, 73)
        LabelX11.Name = "LabelX11"
        LabelX11.Size = New Size(9, 15)
        LabelX11.TabIndex = 0
        LabelX11.Text = ">"
        ' 
        ' LabelX7
        ' 
        LabelX7.AutoSize = True
        LabelX7.BackgroundStyle.Class = ""
        LabelX7.BackgroundStyle.CornerType = eCornerType.Square
        LabelX7.Location = New Point(109, 73)
        LabelX7.Name = "LabelX7"
        LabelX7.Size = New Size(12, 15)
        LabelX7.TabIndex = 0
        LabelX7.Text = "M"
        ' 
        ' LabelX2
        ' 
        LabelX2.AutoSize = True
        LabelX2.BackgroundStyle.Class = ""
        LabelX2.BackgroundStyle.CornerType = eCornerType.Square
        LabelX2.Location = New Point(146, 16)
        LabelX2.Name = "LabelX2"
        LabelX2.Size = New Size(16, 15)
        LabelX2.TabIndex = 0
        LabelX2.Text = "kN"
        ' 
        ' LabelX1
        ' 
        LabelX1.AutoSize = True
        LabelX1.BackgroundStyle.Class = ""
        LabelX1.BackgroundStyle.CornerType = eCornerType.Square
        LabelX1.Location = New Point(32, 16)
        LabelX1.Name = "LabelX1"
        LabelX1.Size = New Size(26, 15)
        LabelX1.TabIndex = 0
        LabelX1.Text = "M    :"
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
        PictureBox1.Location = New Point(32, 12)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(178, 259)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 3
        PictureBox1.TabStop = False
        ' 
        ' DettagliFlessionePilastro
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(245, 439)
        Controls.Add(GroupPanel1)
        Controls.Add(PictureBox1)
        DoubleBuffered = True
        EnableGlass = False
        FormBorderStyle = FormBorderStyle.FixedSingle
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "DettagliFlessionePilastro"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Verifica a flessione"
        GroupPanel1.ResumeLayout(False)
        GroupPanel1.PerformLayout()
        CType(PictureBox1, ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents FlessioneLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents MrdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MsdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
