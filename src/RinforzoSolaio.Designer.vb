Partial Class RinforzoSolaio
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RinforzoSolaio))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.AreaArmInfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.AreaArmSUPTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.fydTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.EsTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fymTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.fcdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EcmTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ftmTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fcmTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LvLConCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.FattConfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.Infoi = New DevComponents.DotNetBar.LabelX()
        Me.Infohs = New DevComponents.DotNetBar.LabelX()
        Me.Infobt = New DevComponents.DotNetBar.LabelX()
        Me.Infoht = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.CopriferroTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ITravettiTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HsolettaTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BTravettoTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HTravettoTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LsolaioTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.AutoQSLU = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.VincoliCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.QSLUTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.QkTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Gk2TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Gk1TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolaioN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolaioN2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalisiDeiCarichiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminiDiServizioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuPritaTraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.SelRinforzo = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX84 = New DevComponents.DotNetBar.LabelX()
        Me.LedFTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.nsFTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX83 = New DevComponents.DotNetBar.LabelX()
        Me.tfFTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX82 = New DevComponents.DotNetBar.LabelX()
        Me.bfFTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.ProdFLBL = New DevComponents.DotNetBar.LabelX()
        Me.MaterialeFLBL = New DevComponents.DotNetBar.LabelX()
        Me.TipologiaFLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX74 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX81 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DetailsFlessione = New DevComponents.DotNetBar.ButtonX()
        Me.FlessioneLBL = New DevComponents.DotNetBar.LabelX()
        Me.FlessioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.RelazioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.BalloonInfoSolaio = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel11.SuspendLayout()
        Me.GroupPanel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.PictureBox1)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel4)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel3)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel2)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 27)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(499, 486)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.Class = ""
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 1
        Me.GroupPanel1.Text = "Sezione esistente"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(31, 387)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(166, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'GroupPanel4
        '
        Me.GroupPanel4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GroupPanel4.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel4.Controls.Add(Me.GroupPanel5)
        Me.GroupPanel4.Controls.Add(Me.LvLConCB)
        Me.GroupPanel4.Controls.Add(Me.FattConfTB)
        Me.GroupPanel4.Controls.Add(Me.LabelX32)
        Me.GroupPanel4.Controls.Add(Me.LabelX1)
        Me.GroupPanel4.DrawTitleBox = False
        Me.GroupPanel4.Location = New System.Drawing.Point(233, 3)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(257, 459)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.Class = ""
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.Class = ""
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.Class = ""
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 4
        Me.GroupPanel4.Text = "Materiali"
        '
        'GroupPanel6
        '
        '
        '
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.LabelX47)
        Me.GroupPanel6.Controls.Add(Me.AreaArmInfTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX46)
        Me.GroupPanel6.Controls.Add(Me.LabelX41)
        Me.GroupPanel6.Controls.Add(Me.AreaArmSUPTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX12)
        Me.GroupPanel6.Controls.Add(Me.LabelX51)
        Me.GroupPanel6.Controls.Add(Me.LabelX49)
        Me.GroupPanel6.Controls.Add(Me.LabelX39)
        Me.GroupPanel6.Controls.Add(Me.LabelX43)
        Me.GroupPanel6.Controls.Add(Me.LabelX38)
        Me.GroupPanel6.Controls.Add(Me.fydTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX17)
        Me.GroupPanel6.Controls.Add(Me.LabelX13)
        Me.GroupPanel6.Controls.Add(Me.LabelX44)
        Me.GroupPanel6.Controls.Add(Me.LabelX42)
        Me.GroupPanel6.Controls.Add(Me.EsTB)
        Me.GroupPanel6.Controls.Add(Me.fymTB)
        Me.GroupPanel6.DrawTitleBox = False
        Me.GroupPanel6.Location = New System.Drawing.Point(3, 230)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(245, 205)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.Class = ""
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.Class = ""
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.Class = ""
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 4
        Me.GroupPanel6.Text = "Acciaio di armatura"
        '
        'LabelX47
        '
        Me.LabelX47.AutoSize = True
        '
        '
        '
        Me.LabelX47.BackgroundStyle.Class = ""
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(174, 152)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(25, 15)
        Me.LabelX47.TabIndex = 4
        Me.LabelX47.Text = "MPa"
        '
        'AreaArmInfTB
        '
        '
        '
        '
        Me.AreaArmInfTB.Border.Class = "TextBoxBorder"
        Me.AreaArmInfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaArmInfTB.Location = New System.Drawing.Point(94, 56)
        Me.AreaArmInfTB.Name = "AreaArmInfTB"
        Me.AreaArmInfTB.Size = New System.Drawing.Size(105, 20)
        Me.AreaArmInfTB.TabIndex = 2
        '
        'LabelX46
        '
        Me.LabelX46.AutoSize = True
        '
        '
        '
        Me.LabelX46.BackgroundStyle.Class = ""
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Location = New System.Drawing.Point(174, 126)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(25, 15)
        Me.LabelX46.TabIndex = 4
        Me.LabelX46.Text = "MPa"
        '
        'LabelX41
        '
        Me.LabelX41.AutoSize = True
        Me.LabelX41.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX41.BackgroundStyle.Class = ""
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX41.Location = New System.Drawing.Point(43, 129)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(7, 13)
        Me.LabelX41.TabIndex = 4
        Me.LabelX41.Text = "s"
        '
        'AreaArmSUPTB
        '
        '
        '
        '
        Me.AreaArmSUPTB.Border.Class = "TextBoxBorder"
        Me.AreaArmSUPTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaArmSUPTB.Location = New System.Drawing.Point(94, 15)
        Me.AreaArmSUPTB.Name = "AreaArmSUPTB"
        Me.AreaArmSUPTB.Size = New System.Drawing.Size(105, 20)
        Me.AreaArmSUPTB.TabIndex = 1
        '
        'LabelX12
        '
        Me.LabelX12.AutoSize = True
        Me.LabelX12.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(10, 51)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(73, 27)
        Me.LabelX12.TabIndex = 2
        Me.LabelX12.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inferiore:"
        '
        'LabelX51
        '
        Me.LabelX51.AutoSize = True
        Me.LabelX51.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX51.BackgroundStyle.Class = ""
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.Location = New System.Drawing.Point(39, 156)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(12, 13)
        Me.LabelX51.TabIndex = 4
        Me.LabelX51.Text = "yd"
        '
        'LabelX49
        '
        Me.LabelX49.AutoSize = True
        Me.LabelX49.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX49.BackgroundStyle.Class = ""
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX49.Location = New System.Drawing.Point(38, 104)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(15, 13)
        Me.LabelX49.TabIndex = 4
        Me.LabelX49.Text = "ym"
        '
        'LabelX39
        '
        Me.LabelX39.AutoSize = True
        Me.LabelX39.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX39.BackgroundStyle.Class = ""
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Location = New System.Drawing.Point(205, 57)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(24, 15)
        Me.LabelX39.TabIndex = 4
        Me.LabelX39.Text = "mm²"
        '
        'LabelX43
        '
        Me.LabelX43.AutoSize = True
        '
        '
        '
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(173, 100)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(25, 15)
        Me.LabelX43.TabIndex = 4
        Me.LabelX43.Text = "MPa"
        '
        'LabelX38
        '
        Me.LabelX38.AutoSize = True
        Me.LabelX38.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX38.BackgroundStyle.Class = ""
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Location = New System.Drawing.Point(205, 16)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(24, 15)
        Me.LabelX38.TabIndex = 4
        Me.LabelX38.Text = "mm²"
        '
        'fydTB
        '
        '
        '
        '
        Me.fydTB.Border.Class = "TextBoxBorder"
        Me.fydTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fydTB.Enabled = False
        Me.fydTB.Location = New System.Drawing.Point(67, 151)
        Me.fydTB.Name = "fydTB"
        Me.fydTB.Size = New System.Drawing.Size(100, 20)
        Me.fydTB.TabIndex = 3
        Me.fydTB.TabStop = False
        '
        'LabelX17
        '
        Me.LabelX17.AutoSize = True
        Me.LabelX17.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(34, 126)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(22, 15)
        Me.LabelX17.TabIndex = 2
        Me.LabelX17.Text = "E   :"
        '
        'LabelX13
        '
        Me.LabelX13.AutoSize = True
        Me.LabelX13.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(9, 10)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(73, 27)
        Me.LabelX13.TabIndex = 2
        Me.LabelX13.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "superiore:"
        '
        'LabelX44
        '
        Me.LabelX44.AutoSize = True
        Me.LabelX44.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX44.BackgroundStyle.Class = ""
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Location = New System.Drawing.Point(34, 152)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(23, 15)
        Me.LabelX44.TabIndex = 2
        Me.LabelX44.Text = "f     :"
        '
        'LabelX42
        '
        Me.LabelX42.AutoSize = True
        Me.LabelX42.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX42.BackgroundStyle.Class = ""
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(34, 99)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(23, 15)
        Me.LabelX42.TabIndex = 2
        Me.LabelX42.Text = "f     :"
        '
        'EsTB
        '
        '
        '
        '
        Me.EsTB.Border.Class = "TextBoxBorder"
        Me.EsTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EsTB.Location = New System.Drawing.Point(67, 125)
        Me.EsTB.Name = "EsTB"
        Me.EsTB.Size = New System.Drawing.Size(100, 20)
        Me.EsTB.TabIndex = 4
        '
        'fymTB
        '
        '
        '
        '
        Me.fymTB.Border.Class = "TextBoxBorder"
        Me.fymTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fymTB.Location = New System.Drawing.Point(67, 99)
        Me.fymTB.Name = "fymTB"
        Me.fymTB.Size = New System.Drawing.Size(100, 20)
        Me.fymTB.TabIndex = 3
        '
        'GroupPanel5
        '
        '
        '
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.LabelX37)
        Me.GroupPanel5.Controls.Add(Me.LabelX36)
        Me.GroupPanel5.Controls.Add(Me.LabelX35)
        Me.GroupPanel5.Controls.Add(Me.LabelX50)
        Me.GroupPanel5.Controls.Add(Me.LabelX48)
        Me.GroupPanel5.Controls.Add(Me.LabelX45)
        Me.GroupPanel5.Controls.Add(Me.LabelX40)
        Me.GroupPanel5.Controls.Add(Me.LabelX34)
        Me.GroupPanel5.Controls.Add(Me.fcdTB)
        Me.GroupPanel5.Controls.Add(Me.EcmTB)
        Me.GroupPanel5.Controls.Add(Me.ftmTB)
        Me.GroupPanel5.Controls.Add(Me.fcmTB)
        Me.GroupPanel5.Controls.Add(Me.LabelX79)
        Me.GroupPanel5.Controls.Add(Me.LabelX15)
        Me.GroupPanel5.Controls.Add(Me.LabelX18)
        Me.GroupPanel5.Controls.Add(Me.LabelX16)
        Me.GroupPanel5.DrawTitleBox = False
        Me.GroupPanel5.Location = New System.Drawing.Point(3, 74)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(245, 145)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.Class = ""
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.Class = ""
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.Class = ""
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 3
        Me.GroupPanel5.Text = "Calcestruzzo"
        '
        'LabelX37
        '
        Me.LabelX37.AutoSize = True
        '
        '
        '
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(173, 87)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(25, 15)
        Me.LabelX37.TabIndex = 4
        Me.LabelX37.Text = "MPa"
        '
        'LabelX36
        '
        Me.LabelX36.AutoSize = True
        '
        '
        '
        Me.LabelX36.BackgroundStyle.Class = ""
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Location = New System.Drawing.Point(173, 61)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(25, 15)
        Me.LabelX36.TabIndex = 4
        Me.LabelX36.Text = "MPa"
        '
        'LabelX35
        '
        Me.LabelX35.AutoSize = True
        '
        '
        '
        Me.LabelX35.BackgroundStyle.Class = ""
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(173, 35)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(25, 15)
        Me.LabelX35.TabIndex = 4
        Me.LabelX35.Text = "MPa"
        '
        'LabelX50
        '
        Me.LabelX50.AutoSize = True
        Me.LabelX50.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX50.BackgroundStyle.Class = ""
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX50.Location = New System.Drawing.Point(47, 64)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(7, 13)
        Me.LabelX50.TabIndex = 4
        Me.LabelX50.Text = "c"
        '
        'LabelX48
        '
        Me.LabelX48.AutoSize = True
        Me.LabelX48.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX48.BackgroundStyle.Class = ""
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.Location = New System.Drawing.Point(42, 90)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(12, 13)
        Me.LabelX48.TabIndex = 4
        Me.LabelX48.Text = "cd"
        '
        'LabelX45
        '
        Me.LabelX45.AutoSize = True
        Me.LabelX45.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX45.BackgroundStyle.Class = ""
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX45.Location = New System.Drawing.Point(43, 39)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(13, 13)
        Me.LabelX45.TabIndex = 4
        Me.LabelX45.Text = "tm"
        '
        'LabelX40
        '
        Me.LabelX40.AutoSize = True
        Me.LabelX40.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX40.BackgroundStyle.Class = ""
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.Location = New System.Drawing.Point(42, 14)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(15, 13)
        Me.LabelX40.TabIndex = 4
        Me.LabelX40.Text = "cm"
        '
        'LabelX34
        '
        Me.LabelX34.AutoSize = True
        '
        '
        '
        Me.LabelX34.BackgroundStyle.Class = ""
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(173, 9)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(25, 15)
        Me.LabelX34.TabIndex = 4
        Me.LabelX34.Text = "MPa"
        '
        'fcdTB
        '
        '
        '
        '
        Me.fcdTB.Border.Class = "TextBoxBorder"
        Me.fcdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fcdTB.Enabled = False
        Me.fcdTB.Location = New System.Drawing.Point(67, 86)
        Me.fcdTB.Name = "fcdTB"
        Me.fcdTB.Size = New System.Drawing.Size(100, 20)
        Me.fcdTB.TabIndex = 4
        Me.fcdTB.TabStop = False
        '
        'EcmTB
        '
        '
        '
        '
        Me.EcmTB.Border.Class = "TextBoxBorder"
        Me.EcmTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EcmTB.Enabled = False
        Me.EcmTB.Location = New System.Drawing.Point(67, 60)
        Me.EcmTB.Name = "EcmTB"
        Me.EcmTB.Size = New System.Drawing.Size(100, 20)
        Me.EcmTB.TabIndex = 3
        Me.EcmTB.TabStop = False
        '
        'ftmTB
        '
        '
        '
        '
        Me.ftmTB.Border.Class = "TextBoxBorder"
        Me.ftmTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ftmTB.Enabled = False
        Me.ftmTB.Location = New System.Drawing.Point(67, 34)
        Me.ftmTB.Name = "ftmTB"
        Me.ftmTB.Size = New System.Drawing.Size(100, 20)
        Me.ftmTB.TabIndex = 3
        Me.ftmTB.TabStop = False
        '
        'fcmTB
        '
        '
        '
        '
        Me.fcmTB.Border.Class = "TextBoxBorder"
        Me.fcmTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fcmTB.Location = New System.Drawing.Point(67, 8)
        Me.fcmTB.Name = "fcmTB"
        Me.fcmTB.Size = New System.Drawing.Size(100, 20)
        Me.fcmTB.TabIndex = 2
        '
        'LabelX79
        '
        Me.LabelX79.AutoSize = True
        Me.LabelX79.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX79.BackgroundStyle.Class = ""
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Location = New System.Drawing.Point(38, 87)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(23, 15)
        Me.LabelX79.TabIndex = 2
        Me.LabelX79.Text = "f     :"
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        Me.LabelX15.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(38, 9)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(23, 15)
        Me.LabelX15.TabIndex = 2
        Me.LabelX15.Text = "f     :"
        '
        'LabelX18
        '
        Me.LabelX18.AutoSize = True
        Me.LabelX18.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(38, 61)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(22, 15)
        Me.LabelX18.TabIndex = 2
        Me.LabelX18.Text = "E   :"
        '
        'LabelX16
        '
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(38, 35)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(23, 15)
        Me.LabelX16.TabIndex = 2
        Me.LabelX16.Text = "f     :"
        '
        'LvLConCB
        '
        Me.LvLConCB.DisplayMember = "Text"
        Me.LvLConCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LvLConCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LvLConCB.FormattingEnabled = True
        Me.LvLConCB.ItemHeight = 14
        Me.LvLConCB.Location = New System.Drawing.Point(152, 13)
        Me.LvLConCB.Name = "LvLConCB"
        Me.LvLConCB.Size = New System.Drawing.Size(66, 20)
        Me.LvLConCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.LvLConCB.TabIndex = 1
        '
        'FattConfTB
        '
        '
        '
        '
        Me.FattConfTB.Border.Class = "TextBoxBorder"
        Me.FattConfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FattConfTB.Enabled = False
        Me.FattConfTB.Location = New System.Drawing.Point(152, 39)
        Me.FattConfTB.Name = "FattConfTB"
        Me.FattConfTB.Size = New System.Drawing.Size(66, 20)
        Me.FattConfTB.TabIndex = 3
        Me.FattConfTB.TabStop = False
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX32.BackgroundStyle.Class = ""
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(30, 36)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(116, 23)
        Me.LabelX32.TabIndex = 0
        Me.LabelX32.Text = "Fattore di confidenza:"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(30, 10)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(116, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Livello di conoscenza:"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.LabelX75)
        Me.GroupPanel3.Controls.Add(Me.Infoi)
        Me.GroupPanel3.Controls.Add(Me.Infohs)
        Me.GroupPanel3.Controls.Add(Me.Infobt)
        Me.GroupPanel3.Controls.Add(Me.Infoht)
        Me.GroupPanel3.Controls.Add(Me.LabelX33)
        Me.GroupPanel3.Controls.Add(Me.LabelX23)
        Me.GroupPanel3.Controls.Add(Me.LabelX22)
        Me.GroupPanel3.Controls.Add(Me.LabelX21)
        Me.GroupPanel3.Controls.Add(Me.LabelX20)
        Me.GroupPanel3.Controls.Add(Me.LabelX19)
        Me.GroupPanel3.Controls.Add(Me.LabelX14)
        Me.GroupPanel3.Controls.Add(Me.LabelX8)
        Me.GroupPanel3.Controls.Add(Me.CopriferroTB)
        Me.GroupPanel3.Controls.Add(Me.ITravettiTB)
        Me.GroupPanel3.Controls.Add(Me.HsolettaTB)
        Me.GroupPanel3.Controls.Add(Me.BTravettoTB)
        Me.GroupPanel3.Controls.Add(Me.HTravettoTB)
        Me.GroupPanel3.Controls.Add(Me.LsolaioTB)
        Me.GroupPanel3.Controls.Add(Me.LabelX11)
        Me.GroupPanel3.Controls.Add(Me.LabelX73)
        Me.GroupPanel3.Controls.Add(Me.LabelX72)
        Me.GroupPanel3.Controls.Add(Me.LabelX7)
        Me.GroupPanel3.Controls.Add(Me.LabelX10)
        Me.GroupPanel3.Controls.Add(Me.LabelX9)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Location = New System.Drawing.Point(3, 171)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(224, 191)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.Class = ""
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.Class = ""
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.Class = ""
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 2
        Me.GroupPanel3.Text = "Caratteristiche geometriche"
        '
        'LabelX75
        '
        Me.LabelX75.AutoSize = True
        Me.LabelX75.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX75.BackgroundStyle.Class = ""
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX75.Location = New System.Drawing.Point(100, 40)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(5, 13)
        Me.LabelX75.TabIndex = 2
        Me.LabelX75.Text = "t"
        '
        'Infoi
        '
        Me.Infoi.AutoSize = True
        '
        '
        '
        Me.Infoi.BackgroundStyle.Class = ""
        Me.Infoi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Infoi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infoi.Location = New System.Drawing.Point(117, 114)
        Me.Infoi.Name = "Infoi"
        Me.Infoi.Size = New System.Drawing.Size(9, 15)
        Me.Infoi.TabIndex = 8
        Me.Infoi.Text = "?"
        '
        'Infohs
        '
        Me.Infohs.AutoSize = True
        '
        '
        '
        Me.Infohs.BackgroundStyle.Class = ""
        Me.Infohs.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Infohs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infohs.Location = New System.Drawing.Point(117, 88)
        Me.Infohs.Name = "Infohs"
        Me.Infohs.Size = New System.Drawing.Size(9, 15)
        Me.Infohs.TabIndex = 8
        Me.Infohs.Text = "?"
        '
        'Infobt
        '
        Me.Infobt.AutoSize = True
        '
        '
        '
        Me.Infobt.BackgroundStyle.Class = ""
        Me.Infobt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Infobt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infobt.Location = New System.Drawing.Point(117, 61)
        Me.Infobt.Name = "Infobt"
        Me.Infobt.Size = New System.Drawing.Size(9, 15)
        Me.Infobt.TabIndex = 8
        Me.Infobt.Text = "?"
        '
        'Infoht
        '
        Me.Infoht.AutoSize = True
        '
        '
        '
        Me.Infoht.BackgroundStyle.Class = ""
        Me.Infoht.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Infoht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infoht.Location = New System.Drawing.Point(117, 37)
        Me.Infoht.Name = "Infoht"
        Me.Infoht.Size = New System.Drawing.Size(9, 15)
        Me.Infoht.TabIndex = 8
        Me.Infoht.Text = "?"
        '
        'LabelX33
        '
        Me.LabelX33.AutoSize = True
        Me.LabelX33.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX33.BackgroundStyle.Class = ""
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(190, 140)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(17, 15)
        Me.LabelX33.TabIndex = 4
        Me.LabelX33.Text = "cm"
        '
        'LabelX23
        '
        Me.LabelX23.AutoSize = True
        Me.LabelX23.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(190, 114)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(17, 15)
        Me.LabelX23.TabIndex = 4
        Me.LabelX23.Text = "cm"
        '
        'LabelX22
        '
        Me.LabelX22.AutoSize = True
        Me.LabelX22.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(190, 88)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(17, 15)
        Me.LabelX22.TabIndex = 4
        Me.LabelX22.Text = "cm"
        '
        'LabelX21
        '
        Me.LabelX21.AutoSize = True
        Me.LabelX21.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(190, 62)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(17, 15)
        Me.LabelX21.TabIndex = 4
        Me.LabelX21.Text = "cm"
        '
        'LabelX20
        '
        Me.LabelX20.AutoSize = True
        Me.LabelX20.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(190, 36)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(17, 15)
        Me.LabelX20.TabIndex = 4
        Me.LabelX20.Text = "cm"
        '
        'LabelX19
        '
        Me.LabelX19.AutoSize = True
        Me.LabelX19.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(190, 9)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(17, 15)
        Me.LabelX19.TabIndex = 4
        Me.LabelX19.Text = "cm"
        '
        'LabelX14
        '
        Me.LabelX14.AutoSize = True
        Me.LabelX14.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(9, 140)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(55, 15)
        Me.LabelX14.TabIndex = 2
        Me.LabelX14.Text = "Copriferro:"
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(9, 36)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(104, 15)
        Me.LabelX8.TabIndex = 2
        Me.LabelX8.Text = "Altezza travetto (h  ):"
        '
        'CopriferroTB
        '
        '
        '
        '
        Me.CopriferroTB.Border.Class = "TextBoxBorder"
        Me.CopriferroTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CopriferroTB.Location = New System.Drawing.Point(132, 139)
        Me.CopriferroTB.Name = "CopriferroTB"
        Me.CopriferroTB.Size = New System.Drawing.Size(52, 20)
        Me.CopriferroTB.TabIndex = 6
        '
        'ITravettiTB
        '
        '
        '
        '
        Me.ITravettiTB.Border.Class = "TextBoxBorder"
        Me.ITravettiTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ITravettiTB.Location = New System.Drawing.Point(132, 113)
        Me.ITravettiTB.Name = "ITravettiTB"
        Me.ITravettiTB.Size = New System.Drawing.Size(52, 20)
        Me.ITravettiTB.TabIndex = 5
        '
        'HsolettaTB
        '
        '
        '
        '
        Me.HsolettaTB.Border.Class = "TextBoxBorder"
        Me.HsolettaTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HsolettaTB.Location = New System.Drawing.Point(132, 87)
        Me.HsolettaTB.Name = "HsolettaTB"
        Me.HsolettaTB.Size = New System.Drawing.Size(52, 20)
        Me.HsolettaTB.TabIndex = 4
        '
        'BTravettoTB
        '
        '
        '
        '
        Me.BTravettoTB.Border.Class = "TextBoxBorder"
        Me.BTravettoTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BTravettoTB.Location = New System.Drawing.Point(132, 61)
        Me.BTravettoTB.Name = "BTravettoTB"
        Me.BTravettoTB.Size = New System.Drawing.Size(52, 20)
        Me.BTravettoTB.TabIndex = 3
        '
        'HTravettoTB
        '
        '
        '
        '
        Me.HTravettoTB.Border.Class = "TextBoxBorder"
        Me.HTravettoTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HTravettoTB.Location = New System.Drawing.Point(132, 35)
        Me.HTravettoTB.Name = "HTravettoTB"
        Me.HTravettoTB.Size = New System.Drawing.Size(52, 20)
        Me.HTravettoTB.TabIndex = 2
        '
        'LsolaioTB
        '
        '
        '
        '
        Me.LsolaioTB.Border.Class = "TextBoxBorder"
        Me.LsolaioTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LsolaioTB.Location = New System.Drawing.Point(132, 9)
        Me.LsolaioTB.Name = "LsolaioTB"
        Me.LsolaioTB.Size = New System.Drawing.Size(52, 20)
        Me.LsolaioTB.TabIndex = 1
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        Me.LabelX11.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(9, 114)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(100, 15)
        Me.LabelX11.TabIndex = 2
        Me.LabelX11.Text = "Interasse travetti (i):"
        '
        'LabelX73
        '
        Me.LabelX73.AutoSize = True
        Me.LabelX73.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX73.BackgroundStyle.Class = ""
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX73.Location = New System.Drawing.Point(88, 65)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(5, 13)
        Me.LabelX73.TabIndex = 2
        Me.LabelX73.Text = "t"
        '
        'LabelX72
        '
        Me.LabelX72.AutoSize = True
        Me.LabelX72.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX72.BackgroundStyle.Class = ""
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX72.Location = New System.Drawing.Point(96, 92)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(7, 13)
        Me.LabelX72.TabIndex = 2
        Me.LabelX72.Text = "s"
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(9, 10)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(74, 15)
        Me.LabelX7.TabIndex = 2
        Me.LabelX7.Text = "Luce solaio (l):"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(9, 61)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(92, 15)
        Me.LabelX10.TabIndex = 2
        Me.LabelX10.Text = "Base travetto (b  ):"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(9, 88)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(102, 15)
        Me.LabelX9.TabIndex = 2
        Me.LabelX9.Text = "Altezza soletta (h   ):"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.GroupPanel2.Controls.Add(Me.AutoQSLU)
        Me.GroupPanel2.Controls.Add(Me.VincoliCB)
        Me.GroupPanel2.Controls.Add(Me.LabelX31)
        Me.GroupPanel2.Controls.Add(Me.LabelX30)
        Me.GroupPanel2.Controls.Add(Me.LabelX29)
        Me.GroupPanel2.Controls.Add(Me.LabelX28)
        Me.GroupPanel2.Controls.Add(Me.LabelX27)
        Me.GroupPanel2.Controls.Add(Me.LabelX26)
        Me.GroupPanel2.Controls.Add(Me.LabelX25)
        Me.GroupPanel2.Controls.Add(Me.LabelX24)
        Me.GroupPanel2.Controls.Add(Me.QSLUTB)
        Me.GroupPanel2.Controls.Add(Me.QkTB)
        Me.GroupPanel2.Controls.Add(Me.Gk2TB)
        Me.GroupPanel2.Controls.Add(Me.Gk1TB)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(224, 162)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.Class = ""
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.Class = ""
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.Class = ""
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 1
        Me.GroupPanel2.Text = "Analisi dei carichi"
        '
        'AutoQSLU
        '
        Me.AutoQSLU.AutoSize = True
        '
        '
        '
        Me.AutoQSLU.BackgroundStyle.Class = ""
        Me.AutoQSLU.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AutoQSLU.Checked = True
        Me.AutoQSLU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoQSLU.CheckValue = "Y"
        Me.AutoQSLU.Location = New System.Drawing.Point(164, 112)
        Me.AutoQSLU.Name = "AutoQSLU"
        Me.AutoQSLU.Size = New System.Drawing.Size(45, 15)
        Me.AutoQSLU.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.AutoQSLU.TabIndex = 6
        Me.AutoQSLU.Text = "Auto"
        '
        'VincoliCB
        '
        Me.VincoliCB.DisplayMember = "Text"
        Me.VincoliCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.VincoliCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VincoliCB.FormattingEnabled = True
        Me.VincoliCB.ItemHeight = 14
        Me.VincoliCB.Location = New System.Drawing.Point(56, 4)
        Me.VincoliCB.Name = "VincoliCB"
        Me.VincoliCB.Size = New System.Drawing.Size(122, 20)
        Me.VincoliCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.VincoliCB.TabIndex = 1
        '
        'LabelX31
        '
        Me.LabelX31.AutoSize = True
        Me.LabelX31.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX31.BackgroundStyle.Class = ""
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.Location = New System.Drawing.Point(26, 118)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(18, 12)
        Me.LabelX31.TabIndex = 4
        Me.LabelX31.Text = "SLU"
        '
        'LabelX30
        '
        Me.LabelX30.AutoSize = True
        Me.LabelX30.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX30.BackgroundStyle.Class = ""
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(25, 91)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(6, 12)
        Me.LabelX30.TabIndex = 4
        Me.LabelX30.Text = "k"
        '
        'LabelX29
        '
        Me.LabelX29.AutoSize = True
        Me.LabelX29.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX29.BackgroundStyle.Class = ""
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(25, 65)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(11, 12)
        Me.LabelX29.TabIndex = 4
        Me.LabelX29.Text = "k2"
        '
        'LabelX28
        '
        Me.LabelX28.AutoSize = True
        Me.LabelX28.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX28.BackgroundStyle.Class = ""
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(25, 39)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(11, 12)
        Me.LabelX28.TabIndex = 4
        Me.LabelX28.Text = "k1"
        '
        'LabelX27
        '
        Me.LabelX27.AutoSize = True
        Me.LabelX27.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX27.BackgroundStyle.Class = ""
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(119, 111)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(32, 15)
        Me.LabelX27.TabIndex = 4
        Me.LabelX27.Text = "kN/m²"
        '
        'LabelX26
        '
        Me.LabelX26.AutoSize = True
        Me.LabelX26.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX26.BackgroundStyle.Class = ""
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(169, 84)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(32, 15)
        Me.LabelX26.TabIndex = 4
        Me.LabelX26.Text = "kN/m²"
        '
        'LabelX25
        '
        Me.LabelX25.AutoSize = True
        Me.LabelX25.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX25.BackgroundStyle.Class = ""
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(169, 58)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(32, 15)
        Me.LabelX25.TabIndex = 4
        Me.LabelX25.Text = "kN/m²"
        '
        'LabelX24
        '
        Me.LabelX24.AutoSize = True
        Me.LabelX24.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX24.BackgroundStyle.Class = ""
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(169, 32)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(32, 15)
        Me.LabelX24.TabIndex = 4
        Me.LabelX24.Text = "kN/m²"
        '
        'QSLUTB
        '
        '
        '
        '
        Me.QSLUTB.Border.Class = "TextBoxBorder"
        Me.QSLUTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QSLUTB.Location = New System.Drawing.Point(56, 110)
        Me.QSLUTB.Name = "QSLUTB"
        Me.QSLUTB.Size = New System.Drawing.Size(57, 20)
        Me.QSLUTB.TabIndex = 5
        '
        'QkTB
        '
        '
        '
        '
        Me.QkTB.Border.Class = "TextBoxBorder"
        Me.QkTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QkTB.Location = New System.Drawing.Point(56, 83)
        Me.QkTB.Name = "QkTB"
        Me.QkTB.Size = New System.Drawing.Size(107, 20)
        Me.QkTB.TabIndex = 4
        '
        'Gk2TB
        '
        '
        '
        '
        Me.Gk2TB.Border.Class = "TextBoxBorder"
        Me.Gk2TB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Gk2TB.Location = New System.Drawing.Point(56, 57)
        Me.Gk2TB.Name = "Gk2TB"
        Me.Gk2TB.Size = New System.Drawing.Size(107, 20)
        Me.Gk2TB.TabIndex = 3
        '
        'Gk1TB
        '
        '
        '
        '
        Me.Gk1TB.Border.Class = "TextBoxBorder"
        Me.Gk1TB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Gk1TB.Location = New System.Drawing.Point(56, 31)
        Me.Gk1TB.Name = "Gk1TB"
        Me.Gk1TB.Size = New System.Drawing.Size(107, 20)
        Me.Gk1TB.TabIndex = 2
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(14, 6)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(38, 15)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "Vincoli:"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(14, 84)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(23, 15)
        Me.LabelX5.TabIndex = 2
        Me.LabelX5.Text = "Q   :"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(14, 58)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(26, 15)
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "G    :"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(14, 32)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(26, 15)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "G    :"
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(14, 110)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(35, 15)
        Me.LabelX6.TabIndex = 2
        Me.LabelX6.Text = "Q       :"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AnalisiDeiCarichiToolStripMenuItem, Me.RelazioneToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(849, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovoToolStripMenuItem, Me.ApriToolStripMenuItem, Me.SalvaConNomeToolStripMenuItem, Me.FileDiEsempioToolStripMenuItem, Me.ChiudiToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NuovoToolStripMenuItem
        '
        Me.NuovoToolStripMenuItem.Name = "NuovoToolStripMenuItem"
        Me.NuovoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NuovoToolStripMenuItem.Text = "Nuovo"
        '
        'ApriToolStripMenuItem
        '
        Me.ApriToolStripMenuItem.Name = "ApriToolStripMenuItem"
        Me.ApriToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ApriToolStripMenuItem.Text = "Apri..."
        '
        'SalvaConNomeToolStripMenuItem
        '
        Me.SalvaConNomeToolStripMenuItem.Name = "SalvaConNomeToolStripMenuItem"
        Me.SalvaConNomeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SalvaConNomeToolStripMenuItem.Text = "Salva con nome..."
        '
        'FileDiEsempioToolStripMenuItem
        '
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SolaioN1ToolStripMenuItem, Me.SolaioN2ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        Me.FileDiEsempioToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FileDiEsempioToolStripMenuItem.Text = "File di esempio"
        '
        'SolaioN1ToolStripMenuItem
        '
        Me.SolaioN1ToolStripMenuItem.Name = "SolaioN1ToolStripMenuItem"
        Me.SolaioN1ToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.SolaioN1ToolStripMenuItem.Text = "Solaio n.1"
        '
        'SolaioN2ToolStripMenuItem
        '
        Me.SolaioN2ToolStripMenuItem.Name = "SolaioN2ToolStripMenuItem"
        Me.SolaioN2ToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.SolaioN2ToolStripMenuItem.Text = "Solaio n.2"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'AnalisiDeiCarichiToolStripMenuItem
        '
        Me.AnalisiDeiCarichiToolStripMenuItem.Name = "AnalisiDeiCarichiToolStripMenuItem"
        Me.AnalisiDeiCarichiToolStripMenuItem.Size = New System.Drawing.Size(111, 20)
        Me.AnalisiDeiCarichiToolStripMenuItem.Text = "Analisi dei carichi"
        '
        'RelazioneToolStripMenuItem
        '
        Me.RelazioneToolStripMenuItem.Name = "RelazioneToolStripMenuItem"
        Me.RelazioneToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.RelazioneToolStripMenuItem.Text = "Relazione"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminiDiServizioToolStripMenuItem, Me.InformazioniSuPritaTraToolStripMenuItem})
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Underline)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'TerminiDiServizioToolStripMenuItem
        '
        Me.TerminiDiServizioToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TerminiDiServizioToolStripMenuItem.Name = "TerminiDiServizioToolStripMenuItem"
        Me.TerminiDiServizioToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.TerminiDiServizioToolStripMenuItem.Text = "Termini di Servizio"
        '
        'InformazioniSuPritaTraToolStripMenuItem
        '
        Me.InformazioniSuPritaTraToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.InformazioniSuPritaTraToolStripMenuItem.Name = "InformazioniSuPritaTraToolStripMenuItem"
        Me.InformazioniSuPritaTraToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.InformazioniSuPritaTraToolStripMenuItem.Text = "Informazioni su PritaTra"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(529, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(300, 90)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'GroupPanel9
        '
        Me.GroupPanel9.AutoSize = True
        '
        '
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.SelRinforzo)
        Me.GroupPanel9.Controls.Add(Me.LabelX84)
        Me.GroupPanel9.Controls.Add(Me.LedFTB)
        Me.GroupPanel9.Controls.Add(Me.nsFTB)
        Me.GroupPanel9.Controls.Add(Me.LabelX83)
        Me.GroupPanel9.Controls.Add(Me.tfFTB)
        Me.GroupPanel9.Controls.Add(Me.LabelX82)
        Me.GroupPanel9.Controls.Add(Me.bfFTB)
        Me.GroupPanel9.Controls.Add(Me.LabelX80)
        Me.GroupPanel9.Controls.Add(Me.LabelX56)
        Me.GroupPanel9.Controls.Add(Me.LabelX55)
        Me.GroupPanel9.Controls.Add(Me.LabelX54)
        Me.GroupPanel9.Controls.Add(Me.LabelX53)
        Me.GroupPanel9.Controls.Add(Me.LabelX52)
        Me.GroupPanel9.Controls.Add(Me.LabelX70)
        Me.GroupPanel9.Controls.Add(Me.LabelX69)
        Me.GroupPanel9.Controls.Add(Me.ProdFLBL)
        Me.GroupPanel9.Controls.Add(Me.MaterialeFLBL)
        Me.GroupPanel9.Controls.Add(Me.TipologiaFLBL)
        Me.GroupPanel9.Controls.Add(Me.LabelX67)
        Me.GroupPanel9.Controls.Add(Me.LabelX74)
        Me.GroupPanel9.Controls.Add(Me.LabelX81)
        Me.GroupPanel9.DrawTitleBox = False
        Me.GroupPanel9.Location = New System.Drawing.Point(517, 134)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(319, 273)
        '
        '
        '
        Me.GroupPanel9.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.Class = ""
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel9.StyleMouseDown.Class = ""
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel9.StyleMouseOver.Class = ""
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 2
        Me.GroupPanel9.Text = "Rinforzo a flessione"
        '
        'SelRinforzo
        '
        Me.SelRinforzo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelRinforzo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SelRinforzo.Location = New System.Drawing.Point(110, 217)
        Me.SelRinforzo.Name = "SelRinforzo"
        Me.SelRinforzo.Size = New System.Drawing.Size(107, 23)
        Me.SelRinforzo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SelRinforzo.TabIndex = 5
        Me.SelRinforzo.Text = "Seleziona rinforzo"
        '
        'LabelX84
        '
        Me.LabelX84.AutoSize = True
        '
        '
        '
        Me.LabelX84.BackgroundStyle.Class = ""
        Me.LabelX84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX84.Location = New System.Drawing.Point(235, 127)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(21, 15)
        Me.LabelX84.TabIndex = 4
        Me.LabelX84.Text = "mm"
        '
        'LedFTB
        '
        '
        '
        '
        Me.LedFTB.Border.Class = "TextBoxBorder"
        Me.LedFTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LedFTB.Enabled = False
        Me.LedFTB.Location = New System.Drawing.Point(169, 174)
        Me.LedFTB.Name = "LedFTB"
        Me.LedFTB.Size = New System.Drawing.Size(60, 20)
        Me.LedFTB.TabIndex = 3
        '
        'nsFTB
        '
        '
        '
        '
        Me.nsFTB.Border.Class = "TextBoxBorder"
        Me.nsFTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nsFTB.Enabled = False
        Me.nsFTB.Location = New System.Drawing.Point(169, 148)
        Me.nsFTB.Name = "nsFTB"
        Me.nsFTB.Size = New System.Drawing.Size(60, 20)
        Me.nsFTB.TabIndex = 3
        '
        'LabelX83
        '
        Me.LabelX83.AutoSize = True
        '
        '
        '
        Me.LabelX83.BackgroundStyle.Class = ""
        Me.LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX83.Location = New System.Drawing.Point(235, 178)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(21, 15)
        Me.LabelX83.TabIndex = 4
        Me.LabelX83.Text = "mm"
        '
        'tfFTB
        '
        '
        '
        '
        Me.tfFTB.Border.Class = "TextBoxBorder"
        Me.tfFTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tfFTB.Enabled = False
        Me.tfFTB.Location = New System.Drawing.Point(169, 122)
        Me.tfFTB.Name = "tfFTB"
        Me.tfFTB.Size = New System.Drawing.Size(60, 20)
        Me.tfFTB.TabIndex = 3
        '
        'LabelX82
        '
        Me.LabelX82.AutoSize = True
        '
        '
        '
        Me.LabelX82.BackgroundStyle.Class = ""
        Me.LabelX82.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX82.Location = New System.Drawing.Point(235, 101)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(21, 15)
        Me.LabelX82.TabIndex = 4
        Me.LabelX82.Text = "mm"
        '
        'bfFTB
        '
        '
        '
        '
        Me.bfFTB.Border.Class = "TextBoxBorder"
        Me.bfFTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bfFTB.Enabled = False
        Me.bfFTB.Location = New System.Drawing.Point(169, 96)
        Me.bfFTB.Name = "bfFTB"
        Me.bfFTB.Size = New System.Drawing.Size(60, 20)
        Me.bfFTB.TabIndex = 3
        '
        'LabelX80
        '
        Me.LabelX80.AutoSize = True
        Me.LabelX80.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX80.BackgroundStyle.Class = ""
        Me.LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX80.Location = New System.Drawing.Point(93, 158)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(7, 13)
        Me.LabelX80.TabIndex = 4
        Me.LabelX80.Text = "s"
        '
        'LabelX56
        '
        Me.LabelX56.AutoSize = True
        Me.LabelX56.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX56.BackgroundStyle.Class = ""
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX56.Location = New System.Drawing.Point(145, 183)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(8, 13)
        Me.LabelX56.TabIndex = 4
        Me.LabelX56.Text = "b"
        '
        'LabelX55
        '
        Me.LabelX55.AutoSize = True
        '
        '
        '
        Me.LabelX55.BackgroundStyle.Class = ""
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Location = New System.Drawing.Point(14, 179)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(143, 15)
        Me.LabelX55.TabIndex = 0
        Me.LabelX55.Text = "Lunghezza di ancoraggio l   :"
        '
        'LabelX54
        '
        Me.LabelX54.AutoSize = True
        Me.LabelX54.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX54.BackgroundStyle.Class = ""
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX54.Location = New System.Drawing.Point(111, 130)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(5, 13)
        Me.LabelX54.TabIndex = 4
        Me.LabelX54.Text = "f"
        '
        'LabelX53
        '
        Me.LabelX53.AutoSize = True
        '
        '
        '
        Me.LabelX53.BackgroundStyle.Class = ""
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Location = New System.Drawing.Point(14, 153)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(89, 15)
        Me.LabelX53.TabIndex = 0
        Me.LabelX53.Text = "Numero strati n   :"
        '
        'LabelX52
        '
        Me.LabelX52.AutoSize = True
        Me.LabelX52.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX52.BackgroundStyle.Class = ""
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX52.Location = New System.Drawing.Point(119, 104)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(5, 13)
        Me.LabelX52.TabIndex = 4
        Me.LabelX52.Text = "f"
        '
        'LabelX70
        '
        Me.LabelX70.AutoSize = True
        '
        '
        '
        Me.LabelX70.BackgroundStyle.Class = ""
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Location = New System.Drawing.Point(14, 67)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(47, 15)
        Me.LabelX70.TabIndex = 0
        Me.LabelX70.Text = "Prodotto:"
        '
        'LabelX69
        '
        Me.LabelX69.AutoSize = True
        '
        '
        '
        Me.LabelX69.BackgroundStyle.Class = ""
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Location = New System.Drawing.Point(13, 39)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(91, 15)
        Me.LabelX69.TabIndex = 0
        Me.LabelX69.Text = "Materiale rinforzo:"
        '
        'ProdFLBL
        '
        Me.ProdFLBL.AutoSize = True
        '
        '
        '
        Me.ProdFLBL.BackgroundStyle.Class = ""
        Me.ProdFLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProdFLBL.Location = New System.Drawing.Point(61, 67)
        Me.ProdFLBL.Name = "ProdFLBL"
        Me.ProdFLBL.Size = New System.Drawing.Size(0, 0)
        Me.ProdFLBL.TabIndex = 0
        '
        'MaterialeFLBL
        '
        Me.MaterialeFLBL.AutoSize = True
        '
        '
        '
        Me.MaterialeFLBL.BackgroundStyle.Class = ""
        Me.MaterialeFLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaterialeFLBL.Location = New System.Drawing.Point(110, 39)
        Me.MaterialeFLBL.Name = "MaterialeFLBL"
        Me.MaterialeFLBL.Size = New System.Drawing.Size(0, 0)
        Me.MaterialeFLBL.TabIndex = 0
        '
        'TipologiaFLBL
        '
        Me.TipologiaFLBL.AutoSize = True
        '
        '
        '
        Me.TipologiaFLBL.BackgroundStyle.Class = ""
        Me.TipologiaFLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TipologiaFLBL.Location = New System.Drawing.Point(110, 13)
        Me.TipologiaFLBL.Name = "TipologiaFLBL"
        Me.TipologiaFLBL.Size = New System.Drawing.Size(0, 0)
        Me.TipologiaFLBL.TabIndex = 0
        '
        'LabelX67
        '
        Me.LabelX67.AutoSize = True
        '
        '
        '
        Me.LabelX67.BackgroundStyle.Class = ""
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Location = New System.Drawing.Point(14, 13)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(90, 15)
        Me.LabelX67.TabIndex = 0
        Me.LabelX67.Text = "Tipologia rinforzo:"
        '
        'LabelX74
        '
        Me.LabelX74.AutoSize = True
        '
        '
        '
        Me.LabelX74.BackgroundStyle.Class = ""
        Me.LabelX74.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX74.Location = New System.Drawing.Point(14, 101)
        Me.LabelX74.Name = "LabelX74"
        Me.LabelX74.Size = New System.Drawing.Size(114, 15)
        Me.LabelX74.TabIndex = 0
        Me.LabelX74.Text = "Larghezza rinforzo b   :"
        '
        'LabelX81
        '
        Me.LabelX81.AutoSize = True
        '
        '
        '
        Me.LabelX81.BackgroundStyle.Class = ""
        Me.LabelX81.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX81.Location = New System.Drawing.Point(14, 127)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(106, 15)
        Me.LabelX81.TabIndex = 0
        Me.LabelX81.Text = "Spessore rinforzo t   :"
        '
        'GroupPanel11
        '
        '
        '
        '
        Me.GroupPanel11.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel11.Controls.Add(Me.DetailsFlessione)
        Me.GroupPanel11.Controls.Add(Me.FlessioneLBL)
        Me.GroupPanel11.Controls.Add(Me.FlessioneBT)
        Me.GroupPanel11.DrawTitleBox = False
        Me.GroupPanel11.Location = New System.Drawing.Point(517, 413)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(189, 100)
        '
        '
        '
        Me.GroupPanel11.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel11.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel11.Style.BackColorGradientAngle = 90
        Me.GroupPanel11.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderBottomWidth = 1
        Me.GroupPanel11.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel11.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderLeftWidth = 1
        Me.GroupPanel11.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderRightWidth = 1
        Me.GroupPanel11.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderTopWidth = 1
        Me.GroupPanel11.Style.Class = ""
        Me.GroupPanel11.Style.CornerDiameter = 4
        Me.GroupPanel11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel11.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel11.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel11.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel11.StyleMouseDown.Class = ""
        Me.GroupPanel11.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel11.StyleMouseOver.Class = ""
        Me.GroupPanel11.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel11.TabIndex = 3
        Me.GroupPanel11.Text = "Verifica a flessione"
        '
        'DetailsFlessione
        '
        Me.DetailsFlessione.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsFlessione.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsFlessione.Location = New System.Drawing.Point(33, 14)
        Me.DetailsFlessione.Name = "DetailsFlessione"
        Me.DetailsFlessione.Size = New System.Drawing.Size(114, 23)
        Me.DetailsFlessione.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.DetailsFlessione.TabIndex = 0
        Me.DetailsFlessione.Text = "Mostra dettagli"
        Me.DetailsFlessione.Visible = False
        '
        'FlessioneLBL
        '
        Me.FlessioneLBL.AutoSize = True
        '
        '
        '
        Me.FlessioneLBL.BackgroundStyle.Class = ""
        Me.FlessioneLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FlessioneLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlessioneLBL.Location = New System.Drawing.Point(19, 53)
        Me.FlessioneLBL.Name = "FlessioneLBL"
        Me.FlessioneLBL.Size = New System.Drawing.Size(137, 15)
        Me.FlessioneLBL.TabIndex = 1
        Me.FlessioneLBL.Text = "VERIFICA SODDISFATTA"
        '
        'FlessioneBT
        '
        Me.FlessioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FlessioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.FlessioneBT.Enabled = False
        Me.FlessioneBT.Location = New System.Drawing.Point(33, 14)
        Me.FlessioneBT.Name = "FlessioneBT"
        Me.FlessioneBT.Size = New System.Drawing.Size(114, 23)
        Me.FlessioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.FlessioneBT.TabIndex = 0
        Me.FlessioneBT.Text = "Effettua verifica"
        '
        'GroupPanel13
        '
        '
        '
        '
        Me.GroupPanel13.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel13.Controls.Add(Me.RelazioneBT)
        Me.GroupPanel13.DrawTitleBox = False
        Me.GroupPanel13.Location = New System.Drawing.Point(712, 413)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(124, 100)
        '
        '
        '
        Me.GroupPanel13.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel13.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel13.Style.BackColorGradientAngle = 90
        Me.GroupPanel13.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderBottomWidth = 1
        Me.GroupPanel13.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel13.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderLeftWidth = 1
        Me.GroupPanel13.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderRightWidth = 1
        Me.GroupPanel13.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderTopWidth = 1
        Me.GroupPanel13.Style.Class = ""
        Me.GroupPanel13.Style.CornerDiameter = 4
        Me.GroupPanel13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel13.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel13.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel13.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel13.StyleMouseDown.Class = ""
        Me.GroupPanel13.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel13.StyleMouseOver.Class = ""
        Me.GroupPanel13.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel13.TabIndex = 5
        Me.GroupPanel13.Text = "Relazione"
        '
        'RelazioneBT
        '
        Me.RelazioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RelazioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RelazioneBT.Enabled = False
        Me.RelazioneBT.Location = New System.Drawing.Point(21, 8)
        Me.RelazioneBT.Name = "RelazioneBT"
        Me.RelazioneBT.Size = New System.Drawing.Size(80, 62)
        Me.RelazioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.RelazioneBT.TabIndex = 0
        Me.RelazioneBT.Text = "Genera relazione"
        '
        'BalloonInfoSolaio
        '
        Me.BalloonInfoSolaio.InitialDelay = 100
        '
        'RinforzoSolaio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(849, 522)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupPanel9)
        Me.Controls.Add(Me.GroupPanel13)
        Me.Controls.Add(Me.GroupPanel11)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RinforzoSolaio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solaio in c.a."
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel11.ResumeLayout(False)
        Me.GroupPanel11.PerformLayout()
        Me.GroupPanel13.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
