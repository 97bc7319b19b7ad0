Partial Class RinforzoTrave
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RinforzoTrave))
        Me.InformazioniSuPritaTraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LedVTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.nsVTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.tfVTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.bfVTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX86 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX88 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX90 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX92 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX93 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.ProdVLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX94 = New DevComponents.DotNetBar.LabelX()
        Me.MaterialeVLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.TipologiaVLBL = New DevComponents.DotNetBar.LabelX()
        Me.DetailsTaglioBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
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
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ModRinfTaglio = New DevComponents.DotNetBar.ButtonX()
        Me.ModRinfFlessione = New DevComponents.DotNetBar.ButtonX()
        Me.SelRinfTaglio = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SelRinfFlessione = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.DetailsFlessione = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.TerminiDiServizioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoQSLU = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.VincoliCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TraveN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TraveN2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalisiDeiCarichiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.FlessioneLBL = New DevComponents.DotNetBar.LabelX()
        Me.FlessioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel12 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TaglioLBL = New DevComponents.DotNetBar.LabelX()
        Me.TaglioBT = New DevComponents.DotNetBar.ButtonX()
        Me.RelazioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.fcdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.AreaArmInfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.AreaArmSUPTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.EcmTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.fydTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.ftmTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fcmTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.EsTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fymTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.SStaffeTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.alphaTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AStaffeTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LvLConCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.FattConfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.CopriferroTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AltezzaTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LtraveTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.AreaInfluenzaTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AutoQTRSLU = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.QTRSLUTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.QSLUTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.QkTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Gk2TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Gk1TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.GroupPanel15 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.MNegLBL = New DevComponents.DotNetBar.LabelX()
        Me.DetailsMNEG = New DevComponents.DotNetBar.ButtonX()
        Me.VerMNEG = New DevComponents.DotNetBar.ButtonX()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel8.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupPanel11.SuspendLayout()
        Me.GroupPanel12.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel14.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel15.SuspendLayout()
        Me.SuspendLayout()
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
        Me.PictureBox2.Location = New System.Drawing.Point(295, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(250, 75)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'GroupPanel8
        '
        Me.GroupPanel8.AutoSize = True
        '
        '
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.LabelX57)
        Me.GroupPanel8.Controls.Add(Me.LedVTB)
        Me.GroupPanel8.Controls.Add(Me.nsVTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX61)
        Me.GroupPanel8.Controls.Add(Me.tfVTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX62)
        Me.GroupPanel8.Controls.Add(Me.bfVTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX64)
        Me.GroupPanel8.Controls.Add(Me.LabelX68)
        Me.GroupPanel8.Controls.Add(Me.LabelX86)
        Me.GroupPanel8.Controls.Add(Me.LabelX88)
        Me.GroupPanel8.Controls.Add(Me.LabelX90)
        Me.GroupPanel8.Controls.Add(Me.LabelX92)
        Me.GroupPanel8.Controls.Add(Me.LabelX66)
        Me.GroupPanel8.Controls.Add(Me.LabelX93)
        Me.GroupPanel8.Controls.Add(Me.LabelX65)
        Me.GroupPanel8.Controls.Add(Me.ProdVLBL)
        Me.GroupPanel8.Controls.Add(Me.LabelX94)
        Me.GroupPanel8.Controls.Add(Me.MaterialeVLBL)
        Me.GroupPanel8.Controls.Add(Me.LabelX58)
        Me.GroupPanel8.Controls.Add(Me.TipologiaVLBL)
        Me.GroupPanel8.DrawTitleBox = False
        Me.GroupPanel8.Location = New System.Drawing.Point(281, 118)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(274, 216)
        '
        '
        '
        Me.GroupPanel8.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.Class = ""
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel8.StyleMouseDown.Class = ""
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel8.StyleMouseOver.Class = ""
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 26
        Me.GroupPanel8.Text = "Rinforzo a taglio"
        '
        'LabelX57
        '
        Me.LabelX57.AutoSize = True
        '
        '
        '
        Me.LabelX57.BackgroundStyle.Class = ""
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Location = New System.Drawing.Point(232, 119)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(21, 15)
        Me.LabelX57.TabIndex = 4
        Me.LabelX57.Text = "mm"
        '
        'LedVTB
        '
        '
        '
        '
        Me.LedVTB.Border.Class = "TextBoxBorder"
        Me.LedVTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LedVTB.Enabled = False
        Me.LedVTB.Location = New System.Drawing.Point(166, 166)
        Me.LedVTB.Name = "LedVTB"
        Me.LedVTB.Size = New System.Drawing.Size(60, 20)
        Me.LedVTB.TabIndex = 3
        '
        'nsVTB
        '
        '
        '
        '
        Me.nsVTB.Border.Class = "TextBoxBorder"
        Me.nsVTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nsVTB.Enabled = False
        Me.nsVTB.Location = New System.Drawing.Point(166, 140)
        Me.nsVTB.Name = "nsVTB"
        Me.nsVTB.Size = New System.Drawing.Size(60, 20)
        Me.nsVTB.TabIndex = 3
        Me.nsVTB.TabStop = False
        '
        'LabelX61
        '
        Me.LabelX61.AutoSize = True
        '
        '
        '
        Me.LabelX61.BackgroundStyle.Class = ""
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Location = New System.Drawing.Point(232, 170)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(21, 15)
        Me.LabelX61.TabIndex = 4
        Me.LabelX61.Text = "mm"
        '
        'tfVTB
        '
        '
        '
        '
        Me.tfVTB.Border.Class = "TextBoxBorder"
        Me.tfVTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tfVTB.Enabled = False
        Me.tfVTB.Location = New System.Drawing.Point(166, 114)
        Me.tfVTB.Name = "tfVTB"
        Me.tfVTB.Size = New System.Drawing.Size(60, 20)
        Me.tfVTB.TabIndex = 3
        Me.tfVTB.TabStop = False
        '
        'LabelX62
        '
        Me.LabelX62.AutoSize = True
        '
        '
        '
        Me.LabelX62.BackgroundStyle.Class = ""
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Location = New System.Drawing.Point(232, 93)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(21, 15)
        Me.LabelX62.TabIndex = 4
        Me.LabelX62.Text = "mm"
        '
        'bfVTB
        '
        '
        '
        '
        Me.bfVTB.Border.Class = "TextBoxBorder"
        Me.bfVTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bfVTB.Enabled = False
        Me.bfVTB.Location = New System.Drawing.Point(166, 88)
        Me.bfVTB.Name = "bfVTB"
        Me.bfVTB.Size = New System.Drawing.Size(60, 20)
        Me.bfVTB.TabIndex = 3
        Me.bfVTB.TabStop = False
        '
        'LabelX64
        '
        Me.LabelX64.AutoSize = True
        Me.LabelX64.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX64.BackgroundStyle.Class = ""
        Me.LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX64.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX64.Location = New System.Drawing.Point(90, 150)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(7, 13)
        Me.LabelX64.TabIndex = 4
        Me.LabelX64.Text = "s"
        '
        'LabelX68
        '
        Me.LabelX68.AutoSize = True
        Me.LabelX68.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX68.BackgroundStyle.Class = ""
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX68.Location = New System.Drawing.Point(142, 175)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(8, 13)
        Me.LabelX68.TabIndex = 4
        Me.LabelX68.Text = "b"
        '
        'LabelX86
        '
        Me.LabelX86.AutoSize = True
        '
        '
        '
        Me.LabelX86.BackgroundStyle.Class = ""
        Me.LabelX86.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX86.Location = New System.Drawing.Point(11, 171)
        Me.LabelX86.Name = "LabelX86"
        Me.LabelX86.Size = New System.Drawing.Size(143, 15)
        Me.LabelX86.TabIndex = 0
        Me.LabelX86.Text = "Lunghezza di ancoraggio l   :"
        '
        'LabelX88
        '
        Me.LabelX88.AutoSize = True
        Me.LabelX88.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX88.BackgroundStyle.Class = ""
        Me.LabelX88.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX88.Location = New System.Drawing.Point(108, 122)
        Me.LabelX88.Name = "LabelX88"
        Me.LabelX88.Size = New System.Drawing.Size(5, 13)
        Me.LabelX88.TabIndex = 4
        Me.LabelX88.Text = "f"
        '
        'LabelX90
        '
        Me.LabelX90.AutoSize = True
        '
        '
        '
        Me.LabelX90.BackgroundStyle.Class = ""
        Me.LabelX90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX90.Location = New System.Drawing.Point(11, 145)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(89, 15)
        Me.LabelX90.TabIndex = 0
        Me.LabelX90.Text = "Numero strati n   :"
        '
        'LabelX92
        '
        Me.LabelX92.AutoSize = True
        Me.LabelX92.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX92.BackgroundStyle.Class = ""
        Me.LabelX92.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX92.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX92.Location = New System.Drawing.Point(116, 96)
        Me.LabelX92.Name = "LabelX92"
        Me.LabelX92.Size = New System.Drawing.Size(5, 13)
        Me.LabelX92.TabIndex = 4
        Me.LabelX92.Text = "f"
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        '
        '
        '
        Me.LabelX66.BackgroundStyle.Class = ""
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Location = New System.Drawing.Point(12, 68)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(47, 15)
        Me.LabelX66.TabIndex = 0
        Me.LabelX66.Text = "Prodotto:"
        '
        'LabelX93
        '
        Me.LabelX93.AutoSize = True
        '
        '
        '
        Me.LabelX93.BackgroundStyle.Class = ""
        Me.LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX93.Location = New System.Drawing.Point(11, 93)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(114, 15)
        Me.LabelX93.TabIndex = 0
        Me.LabelX93.Text = "Larghezza rinforzo b   :"
        '
        'LabelX65
        '
        Me.LabelX65.AutoSize = True
        '
        '
        '
        Me.LabelX65.BackgroundStyle.Class = ""
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Location = New System.Drawing.Point(11, 40)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(91, 15)
        Me.LabelX65.TabIndex = 0
        Me.LabelX65.Text = "Materiale rinforzo:"
        '
        'ProdVLBL
        '
        Me.ProdVLBL.AutoSize = True
        '
        '
        '
        Me.ProdVLBL.BackgroundStyle.Class = ""
        Me.ProdVLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProdVLBL.Location = New System.Drawing.Point(59, 68)
        Me.ProdVLBL.Name = "ProdVLBL"
        Me.ProdVLBL.Size = New System.Drawing.Size(0, 0)
        Me.ProdVLBL.TabIndex = 0
        '
        'LabelX94
        '
        Me.LabelX94.AutoSize = True
        '
        '
        '
        Me.LabelX94.BackgroundStyle.Class = ""
        Me.LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX94.Location = New System.Drawing.Point(11, 119)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(106, 15)
        Me.LabelX94.TabIndex = 0
        Me.LabelX94.Text = "Spessore rinforzo t   :"
        '
        'MaterialeVLBL
        '
        Me.MaterialeVLBL.AutoSize = True
        '
        '
        '
        Me.MaterialeVLBL.BackgroundStyle.Class = ""
        Me.MaterialeVLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaterialeVLBL.Location = New System.Drawing.Point(108, 39)
        Me.MaterialeVLBL.Name = "MaterialeVLBL"
        Me.MaterialeVLBL.Size = New System.Drawing.Size(0, 0)
        Me.MaterialeVLBL.TabIndex = 0
        '
        'LabelX58
        '
        Me.LabelX58.AutoSize = True
        '
        '
        '
        Me.LabelX58.BackgroundStyle.Class = ""
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(12, 14)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(90, 15)
        Me.LabelX58.TabIndex = 0
        Me.LabelX58.Text = "Tipologia rinforzo:"
        '
        'TipologiaVLBL
        '
        Me.TipologiaVLBL.AutoSize = True
        '
        '
        '
        Me.TipologiaVLBL.BackgroundStyle.Class = ""
        Me.TipologiaVLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TipologiaVLBL.Location = New System.Drawing.Point(108, 14)
        Me.TipologiaVLBL.Name = "TipologiaVLBL"
        Me.TipologiaVLBL.Size = New System.Drawing.Size(0, 0)
        Me.TipologiaVLBL.TabIndex = 0
        '
        'DetailsTaglioBT
        '
        Me.DetailsTaglioBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsTaglioBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsTaglioBT.Location = New System.Drawing.Point(23, 14)
        Me.DetailsTaglioBT.Name = "DetailsTaglioBT"
        Me.DetailsTaglioBT.Size = New System.Drawing.Size(136, 23)
        Me.DetailsTaglioBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DetailsTaglioBT.TabIndex = 0
        Me.DetailsTaglioBT.Text = "Mostra dettagli"
        Me.DetailsTaglioBT.Visible = False
        '
        'GroupPanel7
        '
        '
        '
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.PictureBox2)
        Me.GroupPanel7.Controls.Add(Me.GroupPanel8)
        Me.GroupPanel7.Controls.Add(Me.GroupPanel9)
        Me.GroupPanel7.Controls.Add(Me.GroupPanel10)
        Me.GroupPanel7.DrawTitleBox = False
        Me.GroupPanel7.Location = New System.Drawing.Point(517, 32)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(562, 360)
        '
        '
        '
        Me.GroupPanel7.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.Class = ""
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.Class = ""
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.Class = ""
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 8
        Me.GroupPanel7.Text = "Rinforzo"
        '
        'GroupPanel9
        '
        Me.GroupPanel9.AutoSize = True
        '
        '
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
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
        Me.GroupPanel9.Location = New System.Drawing.Point(5, 119)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(270, 215)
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
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.GroupPanel9.TabIndex = 25
        Me.GroupPanel9.Text = "Rinforzo a flessione"
        '
        'LabelX84
        '
        Me.LabelX84.AutoSize = True
        '
        '
        '
        Me.LabelX84.BackgroundStyle.Class = ""
        Me.LabelX84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX84.Location = New System.Drawing.Point(235, 119)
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
        Me.LedFTB.Location = New System.Drawing.Point(169, 166)
        Me.LedFTB.Name = "LedFTB"
        Me.LedFTB.Size = New System.Drawing.Size(60, 20)
        Me.LedFTB.TabIndex = 3
        Me.LedFTB.TabStop = False
        '
        'nsFTB
        '
        '
        '
        '
        Me.nsFTB.Border.Class = "TextBoxBorder"
        Me.nsFTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nsFTB.Enabled = False
        Me.nsFTB.Location = New System.Drawing.Point(169, 140)
        Me.nsFTB.Name = "nsFTB"
        Me.nsFTB.Size = New System.Drawing.Size(60, 20)
        Me.nsFTB.TabIndex = 3
        Me.nsFTB.TabStop = False
        '
        'LabelX83
        '
        Me.LabelX83.AutoSize = True
        '
        '
        '
        Me.LabelX83.BackgroundStyle.Class = ""
        Me.LabelX83.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX83.Location = New System.Drawing.Point(235, 170)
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
        Me.tfFTB.Location = New System.Drawing.Point(169, 114)
        Me.tfFTB.Name = "tfFTB"
        Me.tfFTB.Size = New System.Drawing.Size(60, 20)
        Me.tfFTB.TabIndex = 3
        Me.tfFTB.TabStop = False
        '
        'LabelX82
        '
        Me.LabelX82.AutoSize = True
        '
        '
        '
        Me.LabelX82.BackgroundStyle.Class = ""
        Me.LabelX82.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX82.Location = New System.Drawing.Point(235, 93)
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
        Me.bfFTB.Location = New System.Drawing.Point(169, 88)
        Me.bfFTB.Name = "bfFTB"
        Me.bfFTB.Size = New System.Drawing.Size(60, 20)
        Me.bfFTB.TabIndex = 3
        Me.bfFTB.TabStop = False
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
        Me.LabelX80.Location = New System.Drawing.Point(93, 150)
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
        Me.LabelX56.Location = New System.Drawing.Point(145, 175)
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
        Me.LabelX55.Location = New System.Drawing.Point(14, 171)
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
        Me.LabelX54.Location = New System.Drawing.Point(111, 122)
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
        Me.LabelX53.Location = New System.Drawing.Point(14, 145)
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
        Me.LabelX52.Location = New System.Drawing.Point(119, 96)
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
        Me.LabelX74.Location = New System.Drawing.Point(14, 93)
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
        Me.LabelX81.Location = New System.Drawing.Point(14, 119)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(106, 15)
        Me.LabelX81.TabIndex = 0
        Me.LabelX81.Text = "Spessore rinforzo t   :"
        '
        'GroupPanel10
        '
        Me.GroupPanel10.AutoSize = True
        '
        '
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.ModRinfTaglio)
        Me.GroupPanel10.Controls.Add(Me.ModRinfFlessione)
        Me.GroupPanel10.Controls.Add(Me.SelRinfTaglio)
        Me.GroupPanel10.Controls.Add(Me.SelRinfFlessione)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Location = New System.Drawing.Point(5, 3)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(270, 110)
        '
        '
        '
        Me.GroupPanel10.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.Class = ""
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel10.StyleMouseDown.Class = ""
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel10.StyleMouseOver.Class = ""
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.TabIndex = 6
        Me.GroupPanel10.Text = "Selezione rinforzo"
        '
        'ModRinfTaglio
        '
        Me.ModRinfTaglio.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModRinfTaglio.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ModRinfTaglio.Location = New System.Drawing.Point(169, 52)
        Me.ModRinfTaglio.Name = "ModRinfTaglio"
        Me.ModRinfTaglio.Size = New System.Drawing.Size(75, 23)
        Me.ModRinfTaglio.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ModRinfTaglio.TabIndex = 1
        Me.ModRinfTaglio.Text = "Modifica"
        Me.ModRinfTaglio.Visible = False
        '
        'ModRinfFlessione
        '
        Me.ModRinfFlessione.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModRinfFlessione.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ModRinfFlessione.Location = New System.Drawing.Point(169, 14)
        Me.ModRinfFlessione.Name = "ModRinfFlessione"
        Me.ModRinfFlessione.Size = New System.Drawing.Size(75, 23)
        Me.ModRinfFlessione.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ModRinfFlessione.TabIndex = 1
        Me.ModRinfFlessione.Text = "Modifica"
        '
        'SelRinfTaglio
        '
        Me.SelRinfTaglio.AutoSize = True
        '
        '
        '
        Me.SelRinfTaglio.BackgroundStyle.Class = ""
        Me.SelRinfTaglio.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SelRinfTaglio.Location = New System.Drawing.Point(87, 55)
        Me.SelRinfTaglio.Name = "SelRinfTaglio"
        Me.SelRinfTaglio.Size = New System.Drawing.Size(102, 15)
        Me.SelRinfTaglio.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelRinfTaglio.TabIndex = 2
        Me.SelRinfTaglio.Text = "Rinforzo a taglio"
        '
        'SelRinfFlessione
        '
        Me.SelRinfFlessione.AutoSize = True
        '
        '
        '
        Me.SelRinfFlessione.BackgroundStyle.Class = ""
        Me.SelRinfFlessione.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SelRinfFlessione.Location = New System.Drawing.Point(87, 17)
        Me.SelRinfFlessione.Name = "SelRinfFlessione"
        Me.SelRinfFlessione.Size = New System.Drawing.Size(119, 15)
        Me.SelRinfFlessione.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelRinfFlessione.TabIndex = 1
        Me.SelRinfFlessione.Text = "Rinforzo a flessione"
        '
        'DetailsFlessione
        '
        Me.DetailsFlessione.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsFlessione.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsFlessione.Location = New System.Drawing.Point(20, 14)
        Me.DetailsFlessione.Name = "DetailsFlessione"
        Me.DetailsFlessione.Size = New System.Drawing.Size(135, 23)
        Me.DetailsFlessione.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DetailsFlessione.TabIndex = 0
        Me.DetailsFlessione.Text = "Mostra dettagli"
        Me.DetailsFlessione.Visible = False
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
        'TerminiDiServizioToolStripMenuItem
        '
        Me.TerminiDiServizioToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TerminiDiServizioToolStripMenuItem.Name = "TerminiDiServizioToolStripMenuItem"
        Me.TerminiDiServizioToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.TerminiDiServizioToolStripMenuItem.Text = "Termini di Servizio"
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
        Me.AutoQSLU.Location = New System.Drawing.Point(164, 111)
        Me.AutoQSLU.Name = "AutoQSLU"
        Me.AutoQSLU.Size = New System.Drawing.Size(45, 15)
        Me.AutoQSLU.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AutoQSLU.TabIndex = 6
        Me.AutoQSLU.TabStop = False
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
        Me.VincoliCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AnalisiDeiCarichiToolStripMenuItem, Me.RelazioneToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1092, 24)
        Me.MenuStrip1.TabIndex = 6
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
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TraveN1ToolStripMenuItem, Me.TraveN2ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        Me.FileDiEsempioToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FileDiEsempioToolStripMenuItem.Text = "File di esempio"
        '
        'TraveN1ToolStripMenuItem
        '
        Me.TraveN1ToolStripMenuItem.Name = "TraveN1ToolStripMenuItem"
        Me.TraveN1ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.TraveN1ToolStripMenuItem.Text = "Trave n.1"
        '
        'TraveN2ToolStripMenuItem
        '
        Me.TraveN2ToolStripMenuItem.Name = "TraveN2ToolStripMenuItem"
        Me.TraveN2ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.TraveN2ToolStripMenuItem.Text = "Trave n.2"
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
        Me.GroupPanel11.Location = New System.Drawing.Point(517, 398)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(182, 100)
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
        Me.GroupPanel11.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.GroupPanel11.TabIndex = 7
        Me.GroupPanel11.Text = "Momento positivo"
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
        Me.FlessioneLBL.Location = New System.Drawing.Point(6, 52)
        Me.FlessioneLBL.Name = "FlessioneLBL"
        Me.FlessioneLBL.Size = New System.Drawing.Size(165, 15)
        Me.FlessioneLBL.TabIndex = 1
        Me.FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
        Me.FlessioneLBL.Visible = False
        '
        'FlessioneBT
        '
        Me.FlessioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FlessioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.FlessioneBT.Enabled = False
        Me.FlessioneBT.Location = New System.Drawing.Point(20, 14)
        Me.FlessioneBT.Name = "FlessioneBT"
        Me.FlessioneBT.Size = New System.Drawing.Size(135, 23)
        Me.FlessioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.FlessioneBT.TabIndex = 0
        Me.FlessioneBT.Text = "Effettua verifica"
        '
        'GroupPanel12
        '
        '
        '
        '
        Me.GroupPanel12.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel12.Controls.Add(Me.DetailsTaglioBT)
        Me.GroupPanel12.Controls.Add(Me.TaglioLBL)
        Me.GroupPanel12.Controls.Add(Me.TaglioBT)
        Me.GroupPanel12.DrawTitleBox = False
        Me.GroupPanel12.Location = New System.Drawing.Point(894, 398)
        Me.GroupPanel12.Name = "GroupPanel12"
        Me.GroupPanel12.Size = New System.Drawing.Size(184, 100)
        '
        '
        '
        Me.GroupPanel12.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel12.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel12.Style.BackColorGradientAngle = 90
        Me.GroupPanel12.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderBottomWidth = 1
        Me.GroupPanel12.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel12.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderLeftWidth = 1
        Me.GroupPanel12.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderRightWidth = 1
        Me.GroupPanel12.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderTopWidth = 1
        Me.GroupPanel12.Style.Class = ""
        Me.GroupPanel12.Style.CornerDiameter = 4
        Me.GroupPanel12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel12.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel12.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel12.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel12.StyleMouseDown.Class = ""
        Me.GroupPanel12.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel12.StyleMouseOver.Class = ""
        Me.GroupPanel12.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel12.TabIndex = 8
        Me.GroupPanel12.Text = "Taglio"
        '
        'TaglioLBL
        '
        Me.TaglioLBL.AutoSize = True
        '
        '
        '
        Me.TaglioLBL.BackgroundStyle.Class = ""
        Me.TaglioLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TaglioLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaglioLBL.Location = New System.Drawing.Point(7, 52)
        Me.TaglioLBL.Name = "TaglioLBL"
        Me.TaglioLBL.Size = New System.Drawing.Size(165, 15)
        Me.TaglioLBL.TabIndex = 1
        Me.TaglioLBL.Text = "VERIFICA NON SODDISFATTA"
        Me.TaglioLBL.Visible = False
        '
        'TaglioBT
        '
        Me.TaglioBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TaglioBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TaglioBT.Enabled = False
        Me.TaglioBT.Location = New System.Drawing.Point(23, 14)
        Me.TaglioBT.Name = "TaglioBT"
        Me.TaglioBT.Size = New System.Drawing.Size(135, 23)
        Me.TaglioBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TaglioBT.TabIndex = 0
        Me.TaglioBT.Text = "Effettua verifica"
        '
        'RelazioneBT
        '
        Me.RelazioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RelazioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RelazioneBT.Enabled = False
        Me.RelazioneBT.Location = New System.Drawing.Point(517, 504)
        Me.RelazioneBT.Name = "RelazioneBT"
        Me.RelazioneBT.Size = New System.Drawing.Size(561, 22)
        Me.RelazioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RelazioneBT.TabIndex = 0
        Me.RelazioneBT.Text = "Genera relazione"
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
        'LabelX47
        '
        Me.LabelX47.AutoSize = True
        '
        '
        '
        Me.LabelX47.BackgroundStyle.Class = ""
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(174, 245)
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
        Me.AreaArmInfTB.Location = New System.Drawing.Point(129, 45)
        Me.AreaArmInfTB.Name = "AreaArmInfTB"
        Me.AreaArmInfTB.Size = New System.Drawing.Size(70, 20)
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
        Me.LabelX46.Location = New System.Drawing.Point(174, 219)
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
        Me.LabelX41.Location = New System.Drawing.Point(43, 222)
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
        Me.AreaArmSUPTB.Location = New System.Drawing.Point(129, 15)
        Me.AreaArmSUPTB.Name = "AreaArmSUPTB"
        Me.AreaArmSUPTB.Size = New System.Drawing.Size(70, 20)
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
        Me.LabelX12.Location = New System.Drawing.Point(9, 42)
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
        Me.LabelX51.Location = New System.Drawing.Point(39, 249)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(12, 13)
        Me.LabelX51.TabIndex = 4
        Me.LabelX51.Text = "yd"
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
        Me.LabelX49.Location = New System.Drawing.Point(38, 197)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(15, 13)
        Me.LabelX49.TabIndex = 4
        Me.LabelX49.Text = "ym"
        '
        'LabelX43
        '
        Me.LabelX43.AutoSize = True
        '
        '
        '
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(173, 193)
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
        Me.fydTB.Location = New System.Drawing.Point(67, 244)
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
        Me.LabelX17.Location = New System.Drawing.Point(34, 219)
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
        Me.ftmTB.TabIndex = 2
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
        Me.fcmTB.TabIndex = 1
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
        'LabelX39
        '
        Me.LabelX39.AutoSize = True
        Me.LabelX39.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX39.BackgroundStyle.Class = ""
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Location = New System.Drawing.Point(205, 45)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(24, 15)
        Me.LabelX39.TabIndex = 4
        Me.LabelX39.Text = "mm²"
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
        'LabelX44
        '
        Me.LabelX44.AutoSize = True
        Me.LabelX44.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX44.BackgroundStyle.Class = ""
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Location = New System.Drawing.Point(34, 245)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(23, 15)
        Me.LabelX44.TabIndex = 2
        Me.LabelX44.Text = "f     :"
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
        Me.GroupPanel5.Location = New System.Drawing.Point(3, 0)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(245, 136)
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
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.GroupPanel5.TabIndex = 4
        Me.GroupPanel5.Text = "Calcestruzzo"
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
        'LabelX42
        '
        Me.LabelX42.AutoSize = True
        Me.LabelX42.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX42.BackgroundStyle.Class = ""
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(34, 192)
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
        Me.EsTB.Location = New System.Drawing.Point(67, 218)
        Me.EsTB.Name = "EsTB"
        Me.EsTB.Size = New System.Drawing.Size(100, 20)
        Me.EsTB.TabIndex = 7
        '
        'fymTB
        '
        '
        '
        '
        Me.fymTB.Border.Class = "TextBoxBorder"
        Me.fymTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fymTB.Location = New System.Drawing.Point(67, 192)
        Me.fymTB.Name = "fymTB"
        Me.fymTB.Size = New System.Drawing.Size(100, 20)
        Me.fymTB.TabIndex = 6
        '
        'GroupPanel6
        '
        '
        '
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.LabelX47)
        Me.GroupPanel6.Controls.Add(Me.SStaffeTB)
        Me.GroupPanel6.Controls.Add(Me.alphaTB)
        Me.GroupPanel6.Controls.Add(Me.AStaffeTB)
        Me.GroupPanel6.Controls.Add(Me.AreaArmInfTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX46)
        Me.GroupPanel6.Controls.Add(Me.LabelX41)
        Me.GroupPanel6.Controls.Add(Me.AreaArmSUPTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX73)
        Me.GroupPanel6.Controls.Add(Me.LabelX71)
        Me.GroupPanel6.Controls.Add(Me.LabelX60)
        Me.GroupPanel6.Controls.Add(Me.LabelX12)
        Me.GroupPanel6.Controls.Add(Me.LabelX51)
        Me.GroupPanel6.Controls.Add(Me.LabelX49)
        Me.GroupPanel6.Controls.Add(Me.LabelX72)
        Me.GroupPanel6.Controls.Add(Me.LabelX75)
        Me.GroupPanel6.Controls.Add(Me.LabelX63)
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
        Me.GroupPanel6.Location = New System.Drawing.Point(3, 142)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(245, 293)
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
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.GroupPanel6.TabIndex = 5
        Me.GroupPanel6.Text = "Acciaio di armatura"
        '
        'SStaffeTB
        '
        '
        '
        '
        Me.SStaffeTB.Border.Class = "TextBoxBorder"
        Me.SStaffeTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SStaffeTB.Location = New System.Drawing.Point(129, 145)
        Me.SStaffeTB.Name = "SStaffeTB"
        Me.SStaffeTB.Size = New System.Drawing.Size(69, 20)
        Me.SStaffeTB.TabIndex = 5
        '
        'alphaTB
        '
        '
        '
        '
        Me.alphaTB.Border.Class = "TextBoxBorder"
        Me.alphaTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.alphaTB.Location = New System.Drawing.Point(129, 112)
        Me.alphaTB.Name = "alphaTB"
        Me.alphaTB.Size = New System.Drawing.Size(69, 20)
        Me.alphaTB.TabIndex = 4
        '
        'AStaffeTB
        '
        '
        '
        '
        Me.AStaffeTB.Border.Class = "TextBoxBorder"
        Me.AStaffeTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AStaffeTB.Location = New System.Drawing.Point(129, 77)
        Me.AStaffeTB.Name = "AStaffeTB"
        Me.AStaffeTB.Size = New System.Drawing.Size(69, 20)
        Me.AStaffeTB.TabIndex = 3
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
        Me.LabelX73.Location = New System.Drawing.Point(9, 140)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(80, 27)
        Me.LabelX73.TabIndex = 2
        Me.LabelX73.Text = "Passo armatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
        '
        'LabelX71
        '
        Me.LabelX71.AutoSize = True
        Me.LabelX71.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX71.BackgroundStyle.Class = ""
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(9, 107)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(108, 27)
        Me.LabelX71.TabIndex = 2
        Me.LabelX71.Text = "Inclinazione armatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
        '
        'LabelX60
        '
        Me.LabelX60.AutoSize = True
        Me.LabelX60.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX60.BackgroundStyle.Class = ""
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Location = New System.Drawing.Point(9, 73)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(73, 27)
        Me.LabelX60.TabIndex = 2
        Me.LabelX60.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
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
        Me.LabelX72.Location = New System.Drawing.Point(204, 113)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(7, 15)
        Me.LabelX72.TabIndex = 4
        Me.LabelX72.Text = "°"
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
        Me.LabelX75.Location = New System.Drawing.Point(204, 146)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(17, 15)
        Me.LabelX75.TabIndex = 4
        Me.LabelX75.Text = "cm"
        '
        'LabelX63
        '
        Me.LabelX63.AutoSize = True
        Me.LabelX63.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX63.BackgroundStyle.Class = ""
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(205, 79)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(24, 15)
        Me.LabelX63.TabIndex = 4
        Me.LabelX63.Text = "mm²"
        '
        'GroupPanel4
        '
        Me.GroupPanel4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.GroupPanel4.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel4.Controls.Add(Me.GroupPanel5)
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
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        'LvLConCB
        '
        Me.LvLConCB.DisplayMember = "Text"
        Me.LvLConCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LvLConCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LvLConCB.FormattingEnabled = True
        Me.LvLConCB.ItemHeight = 14
        Me.LvLConCB.Location = New System.Drawing.Point(135, 9)
        Me.LvLConCB.Name = "LvLConCB"
        Me.LvLConCB.Size = New System.Drawing.Size(66, 20)
        Me.LvLConCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.FattConfTB.Location = New System.Drawing.Point(135, 35)
        Me.FattConfTB.Name = "FattConfTB"
        Me.FattConfTB.Size = New System.Drawing.Size(66, 20)
        Me.FattConfTB.TabIndex = 2
        Me.FattConfTB.TabStop = False
        '
        'LabelX32
        '
        '
        '
        '
        Me.LabelX32.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX32.BackgroundStyle.Class = ""
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(13, 32)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(116, 23)
        Me.LabelX32.TabIndex = 0
        Me.LabelX32.Text = "Fattore di confidenza:"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(13, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(116, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Livello di conoscenza:"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GroupPanel14)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel4)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel3)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel2)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 32)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(499, 494)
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
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.GroupPanel1.TabIndex = 7
        Me.GroupPanel1.Text = "Sezione esistente"
        '
        'GroupPanel14
        '
        '
        '
        '
        Me.GroupPanel14.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel14.Controls.Add(Me.FattConfTB)
        Me.GroupPanel14.Controls.Add(Me.LabelX1)
        Me.GroupPanel14.Controls.Add(Me.LvLConCB)
        Me.GroupPanel14.Controls.Add(Me.LabelX32)
        Me.GroupPanel14.DrawTitleBox = False
        Me.GroupPanel14.Location = New System.Drawing.Point(3, 2)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(224, 87)
        '
        '
        '
        Me.GroupPanel14.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel14.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel14.Style.BackColorGradientAngle = 90
        Me.GroupPanel14.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderBottomWidth = 1
        Me.GroupPanel14.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel14.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderLeftWidth = 1
        Me.GroupPanel14.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderRightWidth = 1
        Me.GroupPanel14.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderTopWidth = 1
        Me.GroupPanel14.Style.Class = ""
        Me.GroupPanel14.Style.CornerDiameter = 4
        Me.GroupPanel14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel14.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel14.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel14.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel14.StyleMouseDown.Class = ""
        Me.GroupPanel14.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel14.StyleMouseOver.Class = ""
        Me.GroupPanel14.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel14.TabIndex = 1
        Me.GroupPanel14.Text = "Conoscenza"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.LabelX22)
        Me.GroupPanel3.Controls.Add(Me.LabelX21)
        Me.GroupPanel3.Controls.Add(Me.LabelX20)
        Me.GroupPanel3.Controls.Add(Me.LabelX19)
        Me.GroupPanel3.Controls.Add(Me.LabelX14)
        Me.GroupPanel3.Controls.Add(Me.LabelX8)
        Me.GroupPanel3.Controls.Add(Me.CopriferroTB)
        Me.GroupPanel3.Controls.Add(Me.AltezzaTB)
        Me.GroupPanel3.Controls.Add(Me.BaseTB)
        Me.GroupPanel3.Controls.Add(Me.LtraveTB)
        Me.GroupPanel3.Controls.Add(Me.LabelX7)
        Me.GroupPanel3.Controls.Add(Me.LabelX10)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Location = New System.Drawing.Point(3, 320)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(224, 142)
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
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.GroupPanel3.TabIndex = 3
        Me.GroupPanel3.Text = "Caratteristiche geometriche"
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
        Me.LabelX14.Location = New System.Drawing.Point(9, 88)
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
        Me.LabelX8.Size = New System.Drawing.Size(47, 15)
        Me.LabelX8.TabIndex = 2
        Me.LabelX8.Text = "Base (b):"
        '
        'CopriferroTB
        '
        '
        '
        '
        Me.CopriferroTB.Border.Class = "TextBoxBorder"
        Me.CopriferroTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CopriferroTB.Location = New System.Drawing.Point(132, 87)
        Me.CopriferroTB.Name = "CopriferroTB"
        Me.CopriferroTB.Size = New System.Drawing.Size(52, 20)
        Me.CopriferroTB.TabIndex = 4
        '
        'AltezzaTB
        '
        '
        '
        '
        Me.AltezzaTB.Border.Class = "TextBoxBorder"
        Me.AltezzaTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AltezzaTB.Location = New System.Drawing.Point(132, 61)
        Me.AltezzaTB.Name = "AltezzaTB"
        Me.AltezzaTB.Size = New System.Drawing.Size(52, 20)
        Me.AltezzaTB.TabIndex = 3
        '
        'BaseTB
        '
        '
        '
        '
        Me.BaseTB.Border.Class = "TextBoxBorder"
        Me.BaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseTB.Location = New System.Drawing.Point(132, 35)
        Me.BaseTB.Name = "BaseTB"
        Me.BaseTB.Size = New System.Drawing.Size(52, 20)
        Me.BaseTB.TabIndex = 2
        '
        'LtraveTB
        '
        '
        '
        '
        Me.LtraveTB.Border.Class = "TextBoxBorder"
        Me.LtraveTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LtraveTB.Location = New System.Drawing.Point(132, 9)
        Me.LtraveTB.Name = "LtraveTB"
        Me.LtraveTB.Size = New System.Drawing.Size(52, 20)
        Me.LtraveTB.TabIndex = 1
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
        Me.LabelX7.Size = New System.Drawing.Size(70, 15)
        Me.LabelX7.TabIndex = 2
        Me.LabelX7.Text = "Luce trave (l):"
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
        Me.LabelX10.Size = New System.Drawing.Size(58, 15)
        Me.LabelX10.TabIndex = 2
        Me.LabelX10.Text = "Altezza (h):"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GroupPanel2.Controls.Add(Me.AreaInfluenzaTB)
        Me.GroupPanel2.Controls.Add(Me.AutoQTRSLU)
        Me.GroupPanel2.Controls.Add(Me.AutoQSLU)
        Me.GroupPanel2.Controls.Add(Me.VincoliCB)
        Me.GroupPanel2.Controls.Add(Me.LabelX23)
        Me.GroupPanel2.Controls.Add(Me.LabelX31)
        Me.GroupPanel2.Controls.Add(Me.LabelX30)
        Me.GroupPanel2.Controls.Add(Me.LabelX29)
        Me.GroupPanel2.Controls.Add(Me.LabelX28)
        Me.GroupPanel2.Controls.Add(Me.LabelX59)
        Me.GroupPanel2.Controls.Add(Me.LabelX27)
        Me.GroupPanel2.Controls.Add(Me.LabelX33)
        Me.GroupPanel2.Controls.Add(Me.LabelX26)
        Me.GroupPanel2.Controls.Add(Me.LabelX25)
        Me.GroupPanel2.Controls.Add(Me.LabelX24)
        Me.GroupPanel2.Controls.Add(Me.QTRSLUTB)
        Me.GroupPanel2.Controls.Add(Me.QSLUTB)
        Me.GroupPanel2.Controls.Add(Me.QkTB)
        Me.GroupPanel2.Controls.Add(Me.Gk2TB)
        Me.GroupPanel2.Controls.Add(Me.Gk1TB)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX9)
        Me.GroupPanel2.Controls.Add(Me.LabelX11)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 95)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(224, 219)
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
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Text = "Analisi dei carichi"
        '
        'AreaInfluenzaTB
        '
        '
        '
        '
        Me.AreaInfluenzaTB.Border.Class = "TextBoxBorder"
        Me.AreaInfluenzaTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaInfluenzaTB.Location = New System.Drawing.Point(107, 136)
        Me.AreaInfluenzaTB.Name = "AreaInfluenzaTB"
        Me.AreaInfluenzaTB.Size = New System.Drawing.Size(61, 20)
        Me.AreaInfluenzaTB.TabIndex = 6
        '
        'AutoQTRSLU
        '
        Me.AutoQTRSLU.AutoSize = True
        '
        '
        '
        Me.AutoQTRSLU.BackgroundStyle.Class = ""
        Me.AutoQTRSLU.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AutoQTRSLU.Checked = True
        Me.AutoQTRSLU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoQTRSLU.CheckValue = "Y"
        Me.AutoQTRSLU.Location = New System.Drawing.Point(164, 164)
        Me.AutoQTRSLU.Name = "AutoQTRSLU"
        Me.AutoQTRSLU.Size = New System.Drawing.Size(45, 15)
        Me.AutoQTRSLU.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AutoQTRSLU.TabIndex = 6
        Me.AutoQTRSLU.TabStop = False
        Me.AutoQTRSLU.Text = "Auto"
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
        Me.LabelX23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.Location = New System.Drawing.Point(20, 171)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(31, 12)
        Me.LabelX23.TabIndex = 4
        Me.LabelX23.Text = "TR,SLU"
        '
        'LabelX59
        '
        Me.LabelX59.AutoSize = True
        Me.LabelX59.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX59.BackgroundStyle.Class = ""
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Location = New System.Drawing.Point(119, 164)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(28, 15)
        Me.LabelX59.TabIndex = 4
        Me.LabelX59.Text = "kN/m"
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
        Me.LabelX33.Location = New System.Drawing.Point(174, 137)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(15, 15)
        Me.LabelX33.TabIndex = 4
        Me.LabelX33.Text = "m²"
        '
        'QTRSLUTB
        '
        '
        '
        '
        Me.QTRSLUTB.Border.Class = "TextBoxBorder"
        Me.QTRSLUTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QTRSLUTB.Enabled = False
        Me.QTRSLUTB.Location = New System.Drawing.Point(56, 163)
        Me.QTRSLUTB.Name = "QTRSLUTB"
        Me.QTRSLUTB.Size = New System.Drawing.Size(57, 20)
        Me.QTRSLUTB.TabIndex = 7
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
        Me.QSLUTB.TabStop = False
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
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(14, 137)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(87, 15)
        Me.LabelX9.TabIndex = 2
        Me.LabelX9.Text = "Area di influenza:"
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
        Me.LabelX11.Location = New System.Drawing.Point(11, 163)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(43, 15)
        Me.LabelX11.TabIndex = 2
        Me.LabelX11.Text = "Q          :"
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
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'GroupPanel15
        '
        '
        '
        '
        Me.GroupPanel15.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel15.Controls.Add(Me.MNegLBL)
        Me.GroupPanel15.Controls.Add(Me.DetailsMNEG)
        Me.GroupPanel15.Controls.Add(Me.VerMNEG)
        Me.GroupPanel15.DrawTitleBox = False
        Me.GroupPanel15.Location = New System.Drawing.Point(706, 398)
        Me.GroupPanel15.Name = "GroupPanel15"
        Me.GroupPanel15.Size = New System.Drawing.Size(182, 100)
        '
        '
        '
        Me.GroupPanel15.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel15.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel15.Style.BackColorGradientAngle = 90
        Me.GroupPanel15.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderBottomWidth = 1
        Me.GroupPanel15.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel15.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderLeftWidth = 1
        Me.GroupPanel15.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderRightWidth = 1
        Me.GroupPanel15.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderTopWidth = 1
        Me.GroupPanel15.Style.Class = ""
        Me.GroupPanel15.Style.CornerDiameter = 4
        Me.GroupPanel15.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel15.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel15.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel15.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel15.StyleMouseDown.Class = ""
        Me.GroupPanel15.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel15.StyleMouseOver.Class = ""
        Me.GroupPanel15.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel15.TabIndex = 7
        Me.GroupPanel15.Text = "Momento negativo"
        '
        'MNegLBL
        '
        Me.MNegLBL.AutoSize = True
        '
        '
        '
        Me.MNegLBL.BackgroundStyle.Class = ""
        Me.MNegLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MNegLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNegLBL.Location = New System.Drawing.Point(19, 52)
        Me.MNegLBL.Name = "MNegLBL"
        Me.MNegLBL.Size = New System.Drawing.Size(137, 15)
        Me.MNegLBL.TabIndex = 1
        Me.MNegLBL.Text = "VERIFICA SODDISFATTA"
        Me.MNegLBL.Visible = False
        '
        'DetailsMNEG
        '
        Me.DetailsMNEG.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsMNEG.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsMNEG.Location = New System.Drawing.Point(20, 14)
        Me.DetailsMNEG.Name = "DetailsMNEG"
        Me.DetailsMNEG.Size = New System.Drawing.Size(135, 23)
        Me.DetailsMNEG.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DetailsMNEG.TabIndex = 0
        Me.DetailsMNEG.Text = "Mostra dettagli"
        Me.DetailsMNEG.Visible = False
        '
        'VerMNEG
        '
        Me.VerMNEG.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.VerMNEG.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.VerMNEG.Enabled = False
        Me.VerMNEG.Location = New System.Drawing.Point(20, 14)
        Me.VerMNEG.Name = "VerMNEG"
        Me.VerMNEG.Size = New System.Drawing.Size(135, 23)
        Me.VerMNEG.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.VerMNEG.TabIndex = 0
        Me.VerMNEG.Text = "Effettua verifica"
        '
        'RinforzoTrave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 537)
        Me.Controls.Add(Me.RelazioneBT)
        Me.Controls.Add(Me.GroupPanel7)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupPanel15)
        Me.Controls.Add(Me.GroupPanel11)
        Me.Controls.Add(Me.GroupPanel12)
        Me.Controls.Add(Me.GroupPanel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RinforzoTrave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trave in c.a."
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel8.PerformLayout()
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel7.PerformLayout()
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupPanel11.ResumeLayout(False)
        Me.GroupPanel11.PerformLayout()
        Me.GroupPanel12.ResumeLayout(False)
        Me.GroupPanel12.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel14.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel15.ResumeLayout(False)
        Me.GroupPanel15.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
