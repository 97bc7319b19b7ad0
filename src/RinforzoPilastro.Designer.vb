Partial Class RinforzoPilastro
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RinforzoPilastro))
        Me.TaglioLBL = New DevComponents.DotNetBar.LabelX()
        Me.BalloonInfoTrave = New DevComponents.DotNetBar.BalloonTip()
        Me.RelazioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.RelazioneGP = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.CopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.VsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanelConfin = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GeomSezCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmLBL3 = New DevComponents.DotNetBar.LabelX()
        Me.AreaMisLBL = New DevComponents.DotNetBar.LabelX()
        Me.cmLBL2 = New DevComponents.DotNetBar.LabelX()
        Me.rcLBL = New DevComponents.DotNetBar.LabelX()
        Me.cmLBL1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.BaseLBL = New DevComponents.DotNetBar.LabelX()
        Me.RCurvConfinTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BaseConfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HConfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AcTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AreaSezTrLBL = New DevComponents.DotNetBar.LabelX()
        Me.DiametroLBL = New DevComponents.DotNetBar.LabelX()
        Me.HLBL = New DevComponents.DotNetBar.LabelX()
        Me.DiamTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.FattConfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LvLConCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.sTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.alphaTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AStaffeTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.AreaArmSupTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.mmLBL2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.Aslmm2 = New DevComponents.DotNetBar.LabelX()
        Me.mmLBL1 = New DevComponents.DotNetBar.LabelX()
        Me.fydTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.ArmCompLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.EsTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fymTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AreaArmInfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AslTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AslLBL = New DevComponents.DotNetBar.LabelX()
        Me.ArmTesaLBL = New DevComponents.DotNetBar.LabelX()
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
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ModRinfConfin = New DevComponents.DotNetBar.ButtonX()
        Me.ModRinfTaglio = New DevComponents.DotNetBar.ButtonX()
        Me.ModRinfFlessione = New DevComponents.DotNetBar.ButtonX()
        Me.SelRinfConfin = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SelRinfTaglio = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SelRinfFlessione = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TaglioBT = New DevComponents.DotNetBar.ButtonX()
        Me.InformazioniSuPritaTraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PilastroN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PilastroN2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminiDiServizioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerFlessGP = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DetailsFlessioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.FlessioneLBL = New DevComponents.DotNetBar.LabelX()
        Me.FlessioneBT = New DevComponents.DotNetBar.ButtonX()
        Me.VerTaglioGP = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DetailsTaglioBT = New DevComponents.DotNetBar.ButtonX()
        Me.VerConfinBT = New DevComponents.DotNetBar.ButtonX()
        Me.ConfinLBL = New DevComponents.DotNetBar.LabelX()
        Me.DetailsConfinBT = New DevComponents.DotNetBar.ButtonX()
        Me.VerConfGP = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RelazioneGP.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanelConfin.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel14.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.VerFlessGP.SuspendLayout()
        Me.VerTaglioGP.SuspendLayout()
        Me.VerConfGP.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TaglioLBL
        Me.TaglioLBL.AutoSize = True
        Me.TaglioLBL.BackgroundStyle.Class = ""
        Me.TaglioLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TaglioLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaglioLBL.Location = New System.Drawing.Point(7, 52)
        Me.TaglioLBL.Name = "TaglioLBL"
        Me.TaglioLBL.Size = New System.Drawing.Size(165, 15)
        Me.TaglioLBL.TabIndex = 1
        Me.TaglioLBL.Text = "VERIFICA NON SODDISFATTA"
        Me.TaglioLBL.Visible = False
        'BalloonInfoTrave
        Me.BalloonInfoTrave.InitialDelay = 100
        'RelazioneBT
        Me.RelazioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RelazioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RelazioneBT.Enabled = False
        Me.RelazioneBT.Location = New System.Drawing.Point(22, 25)
        Me.RelazioneBT.Name = "RelazioneBT"
        Me.RelazioneBT.Size = New System.Drawing.Size(341, 23)
        Me.RelazioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RelazioneBT.TabIndex = 0
        Me.RelazioneBT.Text = "Genera relazione"
        'RelazioneGP
        Me.RelazioneGP.CanvasColor = System.Drawing.SystemColors.Control
        Me.RelazioneGP.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RelazioneGP.Controls.Add(Me.RelazioneBT)
        Me.RelazioneGP.DrawTitleBox = False
        Me.RelazioneGP.Location = New System.Drawing.Point(519, 435)
        Me.RelazioneGP.Name = "RelazioneGP"
        Me.RelazioneGP.Size = New System.Drawing.Size(387, 98)
        Me.RelazioneGP.Style.BackColor = System.Drawing.Color.White
        Me.RelazioneGP.Style.BackColor2 = System.Drawing.Color.White
        Me.RelazioneGP.Style.BackColorGradientAngle = 90
        Me.RelazioneGP.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RelazioneGP.Style.BorderBottomWidth = 1
        Me.RelazioneGP.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RelazioneGP.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RelazioneGP.Style.BorderLeftWidth = 1
        Me.RelazioneGP.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RelazioneGP.Style.BorderRightWidth = 1
        Me.RelazioneGP.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RelazioneGP.Style.BorderTopWidth = 1
        Me.RelazioneGP.Style.Class = ""
        Me.RelazioneGP.Style.CornerDiameter = 4
        Me.RelazioneGP.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.RelazioneGP.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RelazioneGP.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.RelazioneGP.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.RelazioneGP.StyleMouseDown.Class = ""
        Me.RelazioneGP.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RelazioneGP.StyleMouseOver.Class = ""
        Me.RelazioneGP.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RelazioneGP.TabIndex = 10
        Me.RelazioneGP.Text = "Relazione"
        'LabelX22
        Me.LabelX22.AutoSize = True
        Me.LabelX22.BackColor = System.Drawing.Color.White
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(160, 112)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(17, 15)
        Me.LabelX22.TabIndex = 4
        Me.LabelX22.Text = "cm"
        'LabelX14
        Me.LabelX14.AutoSize = True
        Me.LabelX14.BackColor = System.Drawing.Color.White
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(9, 113)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(55, 15)
        Me.LabelX14.TabIndex = 2
        Me.LabelX14.Text = "Copriferro:"
        'CopTB
        Me.CopTB.Border.Class = "TextBoxBorder"
        Me.CopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CopTB.Location = New System.Drawing.Point(102, 111)
        Me.CopTB.Name = "CopTB"
        Me.CopTB.Size = New System.Drawing.Size(52, 20)
        Me.CopTB.TabIndex = 5
        'StyleManager1
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        'GroupPanel2
        Me.GroupPanel2.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GroupPanel2.Controls.Add(Me.LabelX29)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.LabelX28)
        Me.GroupPanel2.Controls.Add(Me.LabelX25)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX24)
        Me.GroupPanel2.Controls.Add(Me.VsdTB)
        Me.GroupPanel2.Controls.Add(Me.NsdTB)
        Me.GroupPanel2.Controls.Add(Me.MsdTB)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 261)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(226, 109)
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
        Me.GroupPanel2.StyleMouseDown.Class = ""
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.Class = ""
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 3
        Me.GroupPanel2.Text = "Sollecitazioni"
        'LabelX29
        Me.LabelX29.AutoSize = True
        Me.LabelX29.BackColor = System.Drawing.Color.White
        Me.LabelX29.BackgroundStyle.Class = ""
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(46, 67)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(12, 12)
        Me.LabelX29.TabIndex = 4
        Me.LabelX29.Text = "Sd"
        'LabelX6
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.White
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(47, 15)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(12, 12)
        Me.LabelX6.TabIndex = 4
        Me.LabelX6.Text = "Sd"
        'LabelX28
        Me.LabelX28.AutoSize = True
        Me.LabelX28.BackColor = System.Drawing.Color.White
        Me.LabelX28.BackgroundStyle.Class = ""
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(49, 41)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(12, 12)
        Me.LabelX28.TabIndex = 4
        Me.LabelX28.Text = "Sd"
        'LabelX25
        Me.LabelX25.AutoSize = True
        Me.LabelX25.BackColor = System.Drawing.Color.White
        Me.LabelX25.BackgroundStyle.Class = ""
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(164, 60)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(16, 15)
        Me.LabelX25.TabIndex = 4
        Me.LabelX25.Text = "kN"
        'LabelX5
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.White
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(164, 8)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(16, 15)
        Me.LabelX5.TabIndex = 4
        Me.LabelX5.Text = "kN"
        'LabelX24
        Me.LabelX24.AutoSize = True
        Me.LabelX24.BackColor = System.Drawing.Color.White
        Me.LabelX24.BackgroundStyle.Class = ""
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(164, 33)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(25, 15)
        Me.LabelX24.TabIndex = 4
        Me.LabelX24.Text = "kNm"
        'VsdTB
        Me.VsdTB.Border.Class = "TextBoxBorder"
        Me.VsdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VsdTB.Location = New System.Drawing.Point(80, 59)
        Me.VsdTB.Name = "VsdTB"
        Me.VsdTB.Size = New System.Drawing.Size(78, 20)
        Me.VsdTB.TabIndex = 3
        'NsdTB
        Me.NsdTB.Border.Class = "TextBoxBorder"
        Me.NsdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NsdTB.Location = New System.Drawing.Point(80, 7)
        Me.NsdTB.Name = "NsdTB"
        Me.NsdTB.Size = New System.Drawing.Size(78, 20)
        Me.NsdTB.TabIndex = 1
        'MsdTB
        Me.MsdTB.Border.Class = "TextBoxBorder"
        Me.MsdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MsdTB.Location = New System.Drawing.Point(80, 33)
        Me.MsdTB.Name = "MsdTB"
        Me.MsdTB.Size = New System.Drawing.Size(78, 20)
        Me.MsdTB.TabIndex = 2
        'LabelX2
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.White
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(38, 8)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(25, 15)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "N    :"
        'LabelX4
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.White
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(38, 60)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(25, 15)
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "V    :"
        'LabelX3
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.White
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(38, 34)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(29, 15)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "M     :"
        'GroupPanel1
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GroupPanelConfin)
        Me.GroupPanel1.Controls.Add(Me.PictureBox1)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel14)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel4)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel2)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 34)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(501, 499)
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
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 13
        Me.GroupPanel1.Text = "Sezione esistente"
        'GroupPanelConfin
        Me.GroupPanelConfin.BackColor = System.Drawing.Color.White
        Me.GroupPanelConfin.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanelConfin.Controls.Add(Me.LabelX22)
        Me.GroupPanelConfin.Controls.Add(Me.GeomSezCB)
        Me.GroupPanelConfin.Controls.Add(Me.cmLBL3)
        Me.GroupPanelConfin.Controls.Add(Me.AreaMisLBL)
        Me.GroupPanelConfin.Controls.Add(Me.cmLBL2)
        Me.GroupPanelConfin.Controls.Add(Me.LabelX14)
        Me.GroupPanelConfin.Controls.Add(Me.rcLBL)
        Me.GroupPanelConfin.Controls.Add(Me.cmLBL1)
        Me.GroupPanelConfin.Controls.Add(Me.CopTB)
        Me.GroupPanelConfin.Controls.Add(Me.LabelX27)
        Me.GroupPanelConfin.Controls.Add(Me.BaseLBL)
        Me.GroupPanelConfin.Controls.Add(Me.RCurvConfinTB)
        Me.GroupPanelConfin.Controls.Add(Me.BaseConfTB)
        Me.GroupPanelConfin.Controls.Add(Me.HConfTB)
        Me.GroupPanelConfin.Controls.Add(Me.AcTB)
        Me.GroupPanelConfin.Controls.Add(Me.AreaSezTrLBL)
        Me.GroupPanelConfin.Controls.Add(Me.DiametroLBL)
        Me.GroupPanelConfin.Controls.Add(Me.HLBL)
        Me.GroupPanelConfin.Controls.Add(Me.DiamTB)
        Me.GroupPanelConfin.DrawTitleBox = False
        Me.GroupPanelConfin.Location = New System.Drawing.Point(3, 96)
        Me.GroupPanelConfin.Name = "GroupPanelConfin"
        Me.GroupPanelConfin.Size = New System.Drawing.Size(226, 159)
        Me.GroupPanelConfin.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanelConfin.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanelConfin.Style.BackColorGradientAngle = 90
        Me.GroupPanelConfin.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelConfin.Style.BorderBottomWidth = 1
        Me.GroupPanelConfin.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanelConfin.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelConfin.Style.BorderLeftWidth = 1
        Me.GroupPanelConfin.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelConfin.Style.BorderRightWidth = 1
        Me.GroupPanelConfin.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelConfin.Style.BorderTopWidth = 1
        Me.GroupPanelConfin.Style.Class = ""
        Me.GroupPanelConfin.Style.CornerDiameter = 4
        Me.GroupPanelConfin.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanelConfin.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanelConfin.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanelConfin.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanelConfin.StyleMouseDown.Class = ""
        Me.GroupPanelConfin.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelConfin.StyleMouseOver.Class = ""
        Me.GroupPanelConfin.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelConfin.TabIndex = 2
        Me.GroupPanelConfin.Text = "Caratteristiche geometriche"
        'GeomSezCB
        Me.GeomSezCB.DisplayMember = "Text"
        Me.GeomSezCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GeomSezCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GeomSezCB.FormattingEnabled = True
        Me.GeomSezCB.ItemHeight = 14
        Me.GeomSezCB.Location = New System.Drawing.Point(102, 7)
        Me.GeomSezCB.Name = "GeomSezCB"
        Me.GeomSezCB.Size = New System.Drawing.Size(99, 20)
        Me.GeomSezCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GeomSezCB.TabIndex = 1
        'cmLBL3
        Me.cmLBL3.AutoSize = True
        Me.cmLBL3.BackColor = System.Drawing.Color.White
        Me.cmLBL3.BackgroundStyle.Class = ""
        Me.cmLBL3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cmLBL3.Location = New System.Drawing.Point(160, 86)
        Me.cmLBL3.Name = "cmLBL3"
        Me.cmLBL3.Size = New System.Drawing.Size(17, 15)
        Me.cmLBL3.TabIndex = 4
        Me.cmLBL3.Text = "cm"
        'AreaMisLBL
        Me.AreaMisLBL.AutoSize = True
        Me.AreaMisLBL.BackColor = System.Drawing.Color.White
        Me.AreaMisLBL.BackgroundStyle.Class = ""
        Me.AreaMisLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaMisLBL.Location = New System.Drawing.Point(160, 72)
        Me.AreaMisLBL.Name = "AreaMisLBL"
        Me.AreaMisLBL.Size = New System.Drawing.Size(21, 15)
        Me.AreaMisLBL.TabIndex = 4
        Me.AreaMisLBL.Text = "cm²"
        'cmLBL2
        Me.cmLBL2.AutoSize = True
        Me.cmLBL2.BackColor = System.Drawing.Color.White
        Me.cmLBL2.BackgroundStyle.Class = ""
        Me.cmLBL2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cmLBL2.Location = New System.Drawing.Point(160, 60)
        Me.cmLBL2.Name = "cmLBL2"
        Me.cmLBL2.Size = New System.Drawing.Size(17, 15)
        Me.cmLBL2.TabIndex = 4
        Me.cmLBL2.Text = "cm"
        'rcLBL
        Me.rcLBL.AutoSize = True
        Me.rcLBL.BackColor = System.Drawing.Color.White
        Me.rcLBL.BackgroundStyle.Class = ""
        Me.rcLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rcLBL.Location = New System.Drawing.Point(9, 81)
        Me.rcLBL.Name = "rcLBL"
        Me.rcLBL.Size = New System.Drawing.Size(89, 27)
        Me.rcLBL.TabIndex = 2
        Me.rcLBL.Text = "Raggio di " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "curvatura spigolo:"
        'cmLBL1
        Me.cmLBL1.AutoSize = True
        Me.cmLBL1.BackColor = System.Drawing.Color.White
        Me.cmLBL1.BackgroundStyle.Class = ""
        Me.cmLBL1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cmLBL1.Location = New System.Drawing.Point(160, 39)
        Me.cmLBL1.Name = "cmLBL1"
        Me.cmLBL1.Size = New System.Drawing.Size(17, 15)
        Me.cmLBL1.TabIndex = 4
        Me.cmLBL1.Text = "cm"
        'LabelX27
        Me.LabelX27.AutoSize = True
        Me.LabelX27.BackColor = System.Drawing.Color.White
        Me.LabelX27.BackgroundStyle.Class = ""
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(9, 8)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(78, 15)
        Me.LabelX27.TabIndex = 2
        Me.LabelX27.Text = "Forma sezione:"
        'BaseLBL
        Me.BaseLBL.AutoSize = True
        Me.BaseLBL.BackColor = System.Drawing.Color.White
        Me.BaseLBL.BackgroundStyle.Class = ""
        Me.BaseLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseLBL.Location = New System.Drawing.Point(9, 34)
        Me.BaseLBL.Name = "BaseLBL"
        Me.BaseLBL.Size = New System.Drawing.Size(47, 15)
        Me.BaseLBL.TabIndex = 2
        Me.BaseLBL.Text = "Base (b):"
        'RCurvConfinTB
        Me.RCurvConfinTB.Border.Class = "TextBoxBorder"
        Me.RCurvConfinTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RCurvConfinTB.Location = New System.Drawing.Point(102, 85)
        Me.RCurvConfinTB.Name = "RCurvConfinTB"
        Me.RCurvConfinTB.Size = New System.Drawing.Size(52, 20)
        Me.RCurvConfinTB.TabIndex = 4
        'BaseConfTB
        Me.BaseConfTB.Border.Class = "TextBoxBorder"
        Me.BaseConfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseConfTB.Location = New System.Drawing.Point(102, 33)
        Me.BaseConfTB.Name = "BaseConfTB"
        Me.BaseConfTB.Size = New System.Drawing.Size(52, 20)
        Me.BaseConfTB.TabIndex = 2
        'HConfTB
        Me.HConfTB.Border.Class = "TextBoxBorder"
        Me.HConfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HConfTB.Location = New System.Drawing.Point(102, 59)
        Me.HConfTB.Name = "HConfTB"
        Me.HConfTB.Size = New System.Drawing.Size(52, 20)
        Me.HConfTB.TabIndex = 3
        'AcTB
        Me.AcTB.Border.Class = "TextBoxBorder"
        Me.AcTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AcTB.Enabled = False
        Me.AcTB.Location = New System.Drawing.Point(102, 71)
        Me.AcTB.Name = "AcTB"
        Me.AcTB.Size = New System.Drawing.Size(52, 20)
        Me.AcTB.TabIndex = 3
        'AreaSezTrLBL
        Me.AreaSezTrLBL.AutoSize = True
        Me.AreaSezTrLBL.BackColor = System.Drawing.Color.White
        Me.AreaSezTrLBL.BackgroundStyle.Class = ""
        Me.AreaSezTrLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaSezTrLBL.Location = New System.Drawing.Point(10, 62)
        Me.AreaSezTrLBL.Name = "AreaSezTrLBL"
        Me.AreaSezTrLBL.Size = New System.Drawing.Size(90, 40)
        Me.AreaSezTrLBL.TabIndex = 2
        Me.AreaSezTrLBL.Text = "Area sezione " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale di" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "calcestruzzo " &
    "(Ac):"
        'DiametroLBL
        Me.DiametroLBL.AutoSize = True
        Me.DiametroLBL.BackColor = System.Drawing.Color.White
        Me.DiametroLBL.BackgroundStyle.Class = ""
        Me.DiametroLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DiametroLBL.Location = New System.Drawing.Point(9, 39)
        Me.DiametroLBL.Name = "DiametroLBL"
        Me.DiametroLBL.Size = New System.Drawing.Size(68, 15)
        Me.DiametroLBL.TabIndex = 2
        Me.DiametroLBL.Text = "Diametro (D):"
        'HLBL
        Me.HLBL.AutoSize = True
        Me.HLBL.BackColor = System.Drawing.Color.White
        Me.HLBL.BackgroundStyle.Class = ""
        Me.HLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HLBL.Location = New System.Drawing.Point(9, 60)
        Me.HLBL.Name = "HLBL"
        Me.HLBL.Size = New System.Drawing.Size(58, 15)
        Me.HLBL.TabIndex = 2
        Me.HLBL.Text = "Altezza (h):"
        'DiamTB
        Me.DiamTB.Border.Class = "TextBoxBorder"
        Me.DiamTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DiamTB.Location = New System.Drawing.Point(102, 37)
        Me.DiamTB.Name = "DiamTB"
        Me.DiamTB.Size = New System.Drawing.Size(52, 20)
        Me.DiamTB.TabIndex = 2
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(23, 389)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(192, 78)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        'GroupPanel14
        Me.GroupPanel14.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel14.Controls.Add(Me.FattConfTB)
        Me.GroupPanel14.Controls.Add(Me.LabelX9)
        Me.GroupPanel14.Controls.Add(Me.LvLConCB)
        Me.GroupPanel14.Controls.Add(Me.LabelX11)
        Me.GroupPanel14.DrawTitleBox = False
        Me.GroupPanel14.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(226, 87)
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
        Me.GroupPanel14.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel14.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel14.StyleMouseDown.Class = ""
        Me.GroupPanel14.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel14.StyleMouseOver.Class = ""
        Me.GroupPanel14.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel14.TabIndex = 1
        Me.GroupPanel14.Text = "Conoscenza"
        'FattConfTB
        Me.FattConfTB.Border.Class = "TextBoxBorder"
        Me.FattConfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FattConfTB.Enabled = False
        Me.FattConfTB.Location = New System.Drawing.Point(135, 35)
        Me.FattConfTB.Name = "FattConfTB"
        Me.FattConfTB.Size = New System.Drawing.Size(66, 20)
        Me.FattConfTB.TabIndex = 2
        Me.FattConfTB.TabStop = False
        'LabelX9
        Me.LabelX9.BackColor = System.Drawing.Color.White
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(13, 6)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(116, 23)
        Me.LabelX9.TabIndex = 0
        Me.LabelX9.Text = "Livello di conoscenza:"
        'LvLConCB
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
        'LabelX11
        Me.LabelX11.BackColor = System.Drawing.Color.White
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(13, 32)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(116, 23)
        Me.LabelX11.TabIndex = 0
        Me.LabelX11.Text = "Fattore di confidenza:"
        'GroupPanel4
        Me.GroupPanel4.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.GroupPanel4.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel4.Controls.Add(Me.GroupPanel5)
        Me.GroupPanel4.DrawTitleBox = False
        Me.GroupPanel4.Location = New System.Drawing.Point(235, 3)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(257, 470)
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
        Me.GroupPanel4.StyleMouseDown.Class = ""
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.StyleMouseOver.Class = ""
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 5
        Me.GroupPanel4.Text = "Materiali"
        'GroupPanel6
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.LabelX47)
        Me.GroupPanel6.Controls.Add(Me.sTB)
        Me.GroupPanel6.Controls.Add(Me.alphaTB)
        Me.GroupPanel6.Controls.Add(Me.AStaffeTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX46)
        Me.GroupPanel6.Controls.Add(Me.LabelX41)
        Me.GroupPanel6.Controls.Add(Me.AreaArmSupTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX73)
        Me.GroupPanel6.Controls.Add(Me.LabelX71)
        Me.GroupPanel6.Controls.Add(Me.LabelX60)
        Me.GroupPanel6.Controls.Add(Me.LabelX51)
        Me.GroupPanel6.Controls.Add(Me.LabelX49)
        Me.GroupPanel6.Controls.Add(Me.LabelX72)
        Me.GroupPanel6.Controls.Add(Me.LabelX75)
        Me.GroupPanel6.Controls.Add(Me.LabelX63)
        Me.GroupPanel6.Controls.Add(Me.mmLBL2)
        Me.GroupPanel6.Controls.Add(Me.LabelX43)
        Me.GroupPanel6.Controls.Add(Me.Aslmm2)
        Me.GroupPanel6.Controls.Add(Me.mmLBL1)
        Me.GroupPanel6.Controls.Add(Me.fydTB)
        Me.GroupPanel6.Controls.Add(Me.LabelX17)
        Me.GroupPanel6.Controls.Add(Me.ArmCompLBL)
        Me.GroupPanel6.Controls.Add(Me.LabelX44)
        Me.GroupPanel6.Controls.Add(Me.LabelX42)
        Me.GroupPanel6.Controls.Add(Me.EsTB)
        Me.GroupPanel6.Controls.Add(Me.fymTB)
        Me.GroupPanel6.Controls.Add(Me.AreaArmInfTB)
        Me.GroupPanel6.Controls.Add(Me.AslTB)
        Me.GroupPanel6.Controls.Add(Me.AslLBL)
        Me.GroupPanel6.Controls.Add(Me.ArmTesaLBL)
        Me.GroupPanel6.DrawTitleBox = False
        Me.GroupPanel6.Location = New System.Drawing.Point(3, 145)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(245, 300)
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
        Me.GroupPanel6.StyleMouseDown.Class = ""
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.StyleMouseOver.Class = ""
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 5
        Me.GroupPanel6.Text = "Acciaio di armatura"
        'LabelX47
        Me.LabelX47.AutoSize = True
        Me.LabelX47.BackgroundStyle.Class = ""
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(174, 245)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(25, 15)
        Me.LabelX47.TabIndex = 4
        Me.LabelX47.Text = "MPa"
        'sTB
        Me.sTB.Border.Class = "TextBoxBorder"
        Me.sTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sTB.Location = New System.Drawing.Point(129, 145)
        Me.sTB.Name = "sTB"
        Me.sTB.Size = New System.Drawing.Size(69, 20)
        Me.sTB.TabIndex = 5
        'alphaTB
        Me.alphaTB.Border.Class = "TextBoxBorder"
        Me.alphaTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.alphaTB.Location = New System.Drawing.Point(129, 112)
        Me.alphaTB.Name = "alphaTB"
        Me.alphaTB.Size = New System.Drawing.Size(69, 20)
        Me.alphaTB.TabIndex = 4
        'AStaffeTB
        Me.AStaffeTB.Border.Class = "TextBoxBorder"
        Me.AStaffeTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AStaffeTB.Location = New System.Drawing.Point(129, 77)
        Me.AStaffeTB.Name = "AStaffeTB"
        Me.AStaffeTB.Size = New System.Drawing.Size(69, 20)
        Me.AStaffeTB.TabIndex = 3
        'LabelX46
        Me.LabelX46.AutoSize = True
        Me.LabelX46.BackgroundStyle.Class = ""
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Location = New System.Drawing.Point(174, 219)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(25, 15)
        Me.LabelX46.TabIndex = 4
        Me.LabelX46.Text = "MPa"
        'LabelX41
        Me.LabelX41.AutoSize = True
        Me.LabelX41.BackColor = System.Drawing.Color.White
        Me.LabelX41.BackgroundStyle.Class = ""
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX41.Location = New System.Drawing.Point(43, 222)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(7, 13)
        Me.LabelX41.TabIndex = 4
        Me.LabelX41.Text = "s"
        'AreaArmSupTB
        Me.AreaArmSupTB.Border.Class = "TextBoxBorder"
        Me.AreaArmSupTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaArmSupTB.Location = New System.Drawing.Point(129, 15)
        Me.AreaArmSupTB.Name = "AreaArmSupTB"
        Me.AreaArmSupTB.Size = New System.Drawing.Size(70, 20)
        Me.AreaArmSupTB.TabIndex = 1
        'LabelX73
        Me.LabelX73.AutoSize = True
        Me.LabelX73.BackColor = System.Drawing.Color.White
        Me.LabelX73.BackgroundStyle.Class = ""
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Location = New System.Drawing.Point(9, 140)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(80, 27)
        Me.LabelX73.TabIndex = 2
        Me.LabelX73.Text = "Passo armatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
        'LabelX71
        Me.LabelX71.AutoSize = True
        Me.LabelX71.BackColor = System.Drawing.Color.White
        Me.LabelX71.BackgroundStyle.Class = ""
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(9, 107)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(108, 27)
        Me.LabelX71.TabIndex = 2
        Me.LabelX71.Text = "Inclinazione armatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
        'LabelX60
        Me.LabelX60.AutoSize = True
        Me.LabelX60.BackColor = System.Drawing.Color.White
        Me.LabelX60.BackgroundStyle.Class = ""
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Location = New System.Drawing.Point(9, 73)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(73, 27)
        Me.LabelX60.TabIndex = 2
        Me.LabelX60.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
        'LabelX51
        Me.LabelX51.AutoSize = True
        Me.LabelX51.BackColor = System.Drawing.Color.White
        Me.LabelX51.BackgroundStyle.Class = ""
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX51.Location = New System.Drawing.Point(39, 249)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(12, 13)
        Me.LabelX51.TabIndex = 4
        Me.LabelX51.Text = "yd"
        'LabelX49
        Me.LabelX49.AutoSize = True
        Me.LabelX49.BackColor = System.Drawing.Color.White
        Me.LabelX49.BackgroundStyle.Class = ""
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX49.Location = New System.Drawing.Point(38, 197)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(15, 13)
        Me.LabelX49.TabIndex = 4
        Me.LabelX49.Text = "ym"
        'LabelX72
        Me.LabelX72.AutoSize = True
        Me.LabelX72.BackColor = System.Drawing.Color.White
        Me.LabelX72.BackgroundStyle.Class = ""
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Location = New System.Drawing.Point(204, 113)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(7, 15)
        Me.LabelX72.TabIndex = 4
        Me.LabelX72.Text = "°"
        'LabelX75
        Me.LabelX75.AutoSize = True
        Me.LabelX75.BackColor = System.Drawing.Color.White
        Me.LabelX75.BackgroundStyle.Class = ""
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Location = New System.Drawing.Point(204, 146)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(17, 15)
        Me.LabelX75.TabIndex = 4
        Me.LabelX75.Text = "cm"
        'LabelX63
        Me.LabelX63.AutoSize = True
        Me.LabelX63.BackColor = System.Drawing.Color.White
        Me.LabelX63.BackgroundStyle.Class = ""
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(205, 79)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(24, 15)
        Me.LabelX63.TabIndex = 4
        Me.LabelX63.Text = "mm²"
        'mmLBL2
        Me.mmLBL2.AutoSize = True
        Me.mmLBL2.BackColor = System.Drawing.Color.White
        Me.mmLBL2.BackgroundStyle.Class = ""
        Me.mmLBL2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mmLBL2.Location = New System.Drawing.Point(205, 45)
        Me.mmLBL2.Name = "mmLBL2"
        Me.mmLBL2.Size = New System.Drawing.Size(24, 15)
        Me.mmLBL2.TabIndex = 4
        Me.mmLBL2.Text = "mm²"
        'LabelX43
        Me.LabelX43.AutoSize = True
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(173, 193)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(25, 15)
        Me.LabelX43.TabIndex = 4
        Me.LabelX43.Text = "MPa"
        'Aslmm2
        Me.Aslmm2.AutoSize = True
        Me.Aslmm2.BackColor = System.Drawing.Color.White
        Me.Aslmm2.BackgroundStyle.Class = ""
        Me.Aslmm2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Aslmm2.Location = New System.Drawing.Point(204, 45)
        Me.Aslmm2.Name = "Aslmm2"
        Me.Aslmm2.Size = New System.Drawing.Size(24, 15)
        Me.Aslmm2.TabIndex = 4
        Me.Aslmm2.Text = "mm²"
        'mmLBL1
        Me.mmLBL1.AutoSize = True
        Me.mmLBL1.BackColor = System.Drawing.Color.White
        Me.mmLBL1.BackgroundStyle.Class = ""
        Me.mmLBL1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mmLBL1.Location = New System.Drawing.Point(205, 16)
        Me.mmLBL1.Name = "mmLBL1"
        Me.mmLBL1.Size = New System.Drawing.Size(24, 15)
        Me.mmLBL1.TabIndex = 4
        Me.mmLBL1.Text = "mm²"
        'fydTB
        Me.fydTB.Border.Class = "TextBoxBorder"
        Me.fydTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fydTB.Enabled = False
        Me.fydTB.Location = New System.Drawing.Point(67, 244)
        Me.fydTB.Name = "fydTB"
        Me.fydTB.Size = New System.Drawing.Size(100, 20)
        Me.fydTB.TabIndex = 8
        Me.fydTB.TabStop = False
        'LabelX17
        Me.LabelX17.AutoSize = True
        Me.LabelX17.BackColor = System.Drawing.Color.White
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(34, 219)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(22, 15)
        Me.LabelX17.TabIndex = 2
        Me.LabelX17.Text = "E   :"
        'ArmCompLBL
        Me.ArmCompLBL.AutoSize = True
        Me.ArmCompLBL.BackColor = System.Drawing.Color.White
        Me.ArmCompLBL.BackgroundStyle.Class = ""
        Me.ArmCompLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ArmCompLBL.Location = New System.Drawing.Point(9, 10)
        Me.ArmCompLBL.Name = "ArmCompLBL"
        Me.ArmCompLBL.Size = New System.Drawing.Size(73, 27)
        Me.ArmCompLBL.TabIndex = 2
        Me.ArmCompLBL.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "superiore:"
        'LabelX44
        Me.LabelX44.AutoSize = True
        Me.LabelX44.BackColor = System.Drawing.Color.White
        Me.LabelX44.BackgroundStyle.Class = ""
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Location = New System.Drawing.Point(34, 245)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(23, 15)
        Me.LabelX44.TabIndex = 2
        Me.LabelX44.Text = "f     :"
        'LabelX42
        Me.LabelX42.AutoSize = True
        Me.LabelX42.BackColor = System.Drawing.Color.White
        Me.LabelX42.BackgroundStyle.Class = ""
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(34, 192)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(23, 15)
        Me.LabelX42.TabIndex = 2
        Me.LabelX42.Text = "f     :"
        'EsTB
        Me.EsTB.Border.Class = "TextBoxBorder"
        Me.EsTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EsTB.Location = New System.Drawing.Point(67, 218)
        Me.EsTB.Name = "EsTB"
        Me.EsTB.Size = New System.Drawing.Size(100, 20)
        Me.EsTB.TabIndex = 7
        'fymTB
        Me.fymTB.Border.Class = "TextBoxBorder"
        Me.fymTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fymTB.Location = New System.Drawing.Point(67, 192)
        Me.fymTB.Name = "fymTB"
        Me.fymTB.Size = New System.Drawing.Size(100, 20)
        Me.fymTB.TabIndex = 6
        'AreaArmInfTB
        Me.AreaArmInfTB.Border.Class = "TextBoxBorder"
        Me.AreaArmInfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AreaArmInfTB.Location = New System.Drawing.Point(129, 45)
        Me.AreaArmInfTB.Name = "AreaArmInfTB"
        Me.AreaArmInfTB.Size = New System.Drawing.Size(70, 20)
        Me.AreaArmInfTB.TabIndex = 2
        'AslTB
        Me.AslTB.Border.Class = "TextBoxBorder"
        Me.AslTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AslTB.Location = New System.Drawing.Point(129, 45)
        Me.AslTB.Name = "AslTB"
        Me.AslTB.Size = New System.Drawing.Size(70, 20)
        Me.AslTB.TabIndex = 1
        Me.AslTB.Visible = False
        'AslLBL
        Me.AslLBL.AutoSize = True
        Me.AslLBL.BackColor = System.Drawing.Color.White
        Me.AslLBL.BackgroundStyle.Class = ""
        Me.AslLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AslLBL.Location = New System.Drawing.Point(9, 41)
        Me.AslLBL.Name = "AslLBL"
        Me.AslLBL.Size = New System.Drawing.Size(73, 27)
        Me.AslLBL.TabIndex = 2
        Me.AslLBL.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "longitudinale:"
        Me.AslLBL.Visible = False
        'ArmTesaLBL
        Me.ArmTesaLBL.AutoSize = True
        Me.ArmTesaLBL.BackColor = System.Drawing.Color.White
        Me.ArmTesaLBL.BackgroundStyle.Class = ""
        Me.ArmTesaLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ArmTesaLBL.Location = New System.Drawing.Point(9, 42)
        Me.ArmTesaLBL.Name = "ArmTesaLBL"
        Me.ArmTesaLBL.Size = New System.Drawing.Size(73, 27)
        Me.ArmTesaLBL.TabIndex = 2
        Me.ArmTesaLBL.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inferiore:"
        'GroupPanel5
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
        Me.GroupPanel5.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(245, 136)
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
        Me.GroupPanel5.StyleMouseDown.Class = ""
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.StyleMouseOver.Class = ""
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 4
        Me.GroupPanel5.Text = "Calcestruzzo"
        'LabelX37
        Me.LabelX37.AutoSize = True
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(173, 87)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(25, 15)
        Me.LabelX37.TabIndex = 4
        Me.LabelX37.Text = "MPa"
        'LabelX36
        Me.LabelX36.AutoSize = True
        Me.LabelX36.BackgroundStyle.Class = ""
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Location = New System.Drawing.Point(173, 61)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(25, 15)
        Me.LabelX36.TabIndex = 4
        Me.LabelX36.Text = "MPa"
        'LabelX35
        Me.LabelX35.AutoSize = True
        Me.LabelX35.BackgroundStyle.Class = ""
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(173, 35)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(25, 15)
        Me.LabelX35.TabIndex = 4
        Me.LabelX35.Text = "MPa"
        'LabelX50
        Me.LabelX50.AutoSize = True
        Me.LabelX50.BackColor = System.Drawing.Color.White
        Me.LabelX50.BackgroundStyle.Class = ""
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX50.Location = New System.Drawing.Point(47, 64)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(7, 13)
        Me.LabelX50.TabIndex = 4
        Me.LabelX50.Text = "c"
        'LabelX48
        Me.LabelX48.AutoSize = True
        Me.LabelX48.BackColor = System.Drawing.Color.White
        Me.LabelX48.BackgroundStyle.Class = ""
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX48.Location = New System.Drawing.Point(42, 90)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(12, 13)
        Me.LabelX48.TabIndex = 4
        Me.LabelX48.Text = "cd"
        'LabelX45
        Me.LabelX45.AutoSize = True
        Me.LabelX45.BackColor = System.Drawing.Color.White
        Me.LabelX45.BackgroundStyle.Class = ""
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX45.Location = New System.Drawing.Point(40, 39)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(18, 13)
        Me.LabelX45.TabIndex = 4
        Me.LabelX45.Text = "ctm"
        'LabelX40
        Me.LabelX40.AutoSize = True
        Me.LabelX40.BackColor = System.Drawing.Color.White
        Me.LabelX40.BackgroundStyle.Class = ""
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.Location = New System.Drawing.Point(42, 14)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(15, 13)
        Me.LabelX40.TabIndex = 4
        Me.LabelX40.Text = "cm"
        'LabelX34
        Me.LabelX34.AutoSize = True
        Me.LabelX34.BackgroundStyle.Class = ""
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(173, 9)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(25, 15)
        Me.LabelX34.TabIndex = 4
        Me.LabelX34.Text = "MPa"
        'fcdTB
        Me.fcdTB.Border.Class = "TextBoxBorder"
        Me.fcdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fcdTB.Enabled = False
        Me.fcdTB.Location = New System.Drawing.Point(67, 86)
        Me.fcdTB.Name = "fcdTB"
        Me.fcdTB.Size = New System.Drawing.Size(100, 20)
        Me.fcdTB.TabIndex = 4
        Me.fcdTB.TabStop = False
        'EcmTB
        Me.EcmTB.Border.Class = "TextBoxBorder"
        Me.EcmTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EcmTB.Enabled = False
        Me.EcmTB.Location = New System.Drawing.Point(67, 60)
        Me.EcmTB.Name = "EcmTB"
        Me.EcmTB.Size = New System.Drawing.Size(100, 20)
        Me.EcmTB.TabIndex = 3
        Me.EcmTB.TabStop = False
        'ftmTB
        Me.ftmTB.Border.Class = "TextBoxBorder"
        Me.ftmTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ftmTB.Enabled = False
        Me.ftmTB.Location = New System.Drawing.Point(67, 34)
        Me.ftmTB.Name = "ftmTB"
        Me.ftmTB.Size = New System.Drawing.Size(100, 20)
        Me.ftmTB.TabIndex = 2
        Me.ftmTB.TabStop = False
        'fcmTB
        Me.fcmTB.Border.Class = "TextBoxBorder"
        Me.fcmTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fcmTB.Location = New System.Drawing.Point(67, 8)
        Me.fcmTB.Name = "fcmTB"
        Me.fcmTB.Size = New System.Drawing.Size(100, 20)
        Me.fcmTB.TabIndex = 1
        'LabelX79
        Me.LabelX79.AutoSize = True
        Me.LabelX79.BackColor = System.Drawing.Color.White
        Me.LabelX79.BackgroundStyle.Class = ""
        Me.LabelX79.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX79.Location = New System.Drawing.Point(38, 87)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(23, 15)
        Me.LabelX79.TabIndex = 2
        Me.LabelX79.Text = "f     :"
        'LabelX15
        Me.LabelX15.AutoSize = True
        Me.LabelX15.BackColor = System.Drawing.Color.White
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(38, 9)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(23, 15)
        Me.LabelX15.TabIndex = 2
        Me.LabelX15.Text = "f     :"
        'LabelX18
        Me.LabelX18.AutoSize = True
        Me.LabelX18.BackColor = System.Drawing.Color.White
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(38, 61)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(22, 15)
        Me.LabelX18.TabIndex = 2
        Me.LabelX18.Text = "E   :"
        'LabelX16
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.White
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(36, 35)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(26, 15)
        Me.LabelX16.TabIndex = 2
        Me.LabelX16.Text = "f      :"
        'GroupPanel10
        Me.GroupPanel10.AutoSize = True
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.ModRinfConfin)
        Me.GroupPanel10.Controls.Add(Me.ModRinfTaglio)
        Me.GroupPanel10.Controls.Add(Me.ModRinfFlessione)
        Me.GroupPanel10.Controls.Add(Me.SelRinfConfin)
        Me.GroupPanel10.Controls.Add(Me.SelRinfTaglio)
        Me.GroupPanel10.Controls.Add(Me.SelRinfFlessione)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Location = New System.Drawing.Point(519, 34)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(272, 122)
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
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel10.StyleMouseDown.Class = ""
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.StyleMouseOver.Class = ""
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.TabIndex = 6
        Me.GroupPanel10.Text = "Selezione rinforzo"
        'ModRinfConfin
        Me.ModRinfConfin.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModRinfConfin.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ModRinfConfin.Location = New System.Drawing.Point(193, 66)
        Me.ModRinfConfin.Name = "ModRinfConfin"
        Me.ModRinfConfin.Size = New System.Drawing.Size(55, 23)
        Me.ModRinfConfin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ModRinfConfin.TabIndex = 3
        Me.ModRinfConfin.Text = "Seleziona"
        Me.ModRinfConfin.Visible = False
        'ModRinfTaglio
        Me.ModRinfTaglio.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModRinfTaglio.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ModRinfTaglio.Location = New System.Drawing.Point(193, 36)
        Me.ModRinfTaglio.Name = "ModRinfTaglio"
        Me.ModRinfTaglio.Size = New System.Drawing.Size(55, 23)
        Me.ModRinfTaglio.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ModRinfTaglio.TabIndex = 2
        Me.ModRinfTaglio.Text = "Seleziona"
        Me.ModRinfTaglio.Visible = False
        'ModRinfFlessione
        Me.ModRinfFlessione.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModRinfFlessione.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ModRinfFlessione.Location = New System.Drawing.Point(193, 6)
        Me.ModRinfFlessione.Name = "ModRinfFlessione"
        Me.ModRinfFlessione.Size = New System.Drawing.Size(55, 23)
        Me.ModRinfFlessione.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ModRinfFlessione.TabIndex = 1
        Me.ModRinfFlessione.Text = "Seleziona"
        Me.ModRinfFlessione.Visible = False
        'SelRinfConfin
        Me.SelRinfConfin.AutoSize = True
        Me.SelRinfConfin.BackgroundStyle.Class = ""
        Me.SelRinfConfin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SelRinfConfin.Location = New System.Drawing.Point(64, 70)
        Me.SelRinfConfin.Name = "SelRinfConfin"
        Me.SelRinfConfin.Size = New System.Drawing.Size(91, 15)
        Me.SelRinfConfin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelRinfConfin.TabIndex = 3
        Me.SelRinfConfin.Text = "Confinamento"
        'SelRinfTaglio
        Me.SelRinfTaglio.AutoSize = True
        Me.SelRinfTaglio.BackgroundStyle.Class = ""
        Me.SelRinfTaglio.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SelRinfTaglio.Location = New System.Drawing.Point(64, 40)
        Me.SelRinfTaglio.Name = "SelRinfTaglio"
        Me.SelRinfTaglio.Size = New System.Drawing.Size(102, 15)
        Me.SelRinfTaglio.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelRinfTaglio.TabIndex = 2
        Me.SelRinfTaglio.Text = "Rinforzo a taglio"
        'SelRinfFlessione
        Me.SelRinfFlessione.AutoSize = True
        Me.SelRinfFlessione.BackgroundStyle.Class = ""
        Me.SelRinfFlessione.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SelRinfFlessione.Location = New System.Drawing.Point(64, 10)
        Me.SelRinfFlessione.Name = "SelRinfFlessione"
        Me.SelRinfFlessione.Size = New System.Drawing.Size(152, 15)
        Me.SelRinfFlessione.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelRinfFlessione.TabIndex = 1
        Me.SelRinfFlessione.Text = "Rinforzo a pressoflessione"
        'TaglioBT
        Me.TaglioBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TaglioBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TaglioBT.Enabled = False
        Me.TaglioBT.Location = New System.Drawing.Point(21, 13)
        Me.TaglioBT.Name = "TaglioBT"
        Me.TaglioBT.Size = New System.Drawing.Size(135, 23)
        Me.TaglioBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TaglioBT.TabIndex = 0
        Me.TaglioBT.Text = "Effettua verifica"
        'InformazioniSuPritaTraToolStripMenuItem
        Me.InformazioniSuPritaTraToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.InformazioniSuPritaTraToolStripMenuItem.Name = "InformazioniSuPritaTraToolStripMenuItem"
        Me.InformazioniSuPritaTraToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.InformazioniSuPritaTraToolStripMenuItem.Text = "Informazioni su PritaTra"
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RelazioneToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(920, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovoToolStripMenuItem, Me.ApriToolStripMenuItem, Me.SalvaConNomeToolStripMenuItem, Me.FileDiEsempioToolStripMenuItem, Me.ChiudiToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        'NuovoToolStripMenuItem
        Me.NuovoToolStripMenuItem.Name = "NuovoToolStripMenuItem"
        Me.NuovoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NuovoToolStripMenuItem.Text = "Nuovo"
        'ApriToolStripMenuItem
        Me.ApriToolStripMenuItem.Name = "ApriToolStripMenuItem"
        Me.ApriToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ApriToolStripMenuItem.Text = "Apri..."
        'SalvaConNomeToolStripMenuItem
        Me.SalvaConNomeToolStripMenuItem.Name = "SalvaConNomeToolStripMenuItem"
        Me.SalvaConNomeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SalvaConNomeToolStripMenuItem.Text = "Salva con nome..."
        'FileDiEsempioToolStripMenuItem
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PilastroN1ToolStripMenuItem, Me.PilastroN2ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        Me.FileDiEsempioToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FileDiEsempioToolStripMenuItem.Text = "File di esempio"
        'PilastroN1ToolStripMenuItem
        Me.PilastroN1ToolStripMenuItem.Name = "PilastroN1ToolStripMenuItem"
        Me.PilastroN1ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.PilastroN1ToolStripMenuItem.Text = "Pilastro n.1"
        'PilastroN2ToolStripMenuItem
        Me.PilastroN2ToolStripMenuItem.Name = "PilastroN2ToolStripMenuItem"
        Me.PilastroN2ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.PilastroN2ToolStripMenuItem.Text = "Pilastro n.2"
        'ChiudiToolStripMenuItem
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        'RelazioneToolStripMenuItem
        Me.RelazioneToolStripMenuItem.Name = "RelazioneToolStripMenuItem"
        Me.RelazioneToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.RelazioneToolStripMenuItem.Text = "Relazione"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminiDiServizioToolStripMenuItem, Me.InformazioniSuPritaTraToolStripMenuItem})
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Underline)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        'TerminiDiServizioToolStripMenuItem
        Me.TerminiDiServizioToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TerminiDiServizioToolStripMenuItem.Name = "TerminiDiServizioToolStripMenuItem"
        Me.TerminiDiServizioToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.TerminiDiServizioToolStripMenuItem.Text = "Termini di Servizio"
        'VerFlessGP
        Me.VerFlessGP.CanvasColor = System.Drawing.SystemColors.Control
        Me.VerFlessGP.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.VerFlessGP.Controls.Add(Me.DetailsFlessioneBT)
        Me.VerFlessGP.Controls.Add(Me.FlessioneLBL)
        Me.VerFlessGP.Controls.Add(Me.FlessioneBT)
        Me.VerFlessGP.DrawTitleBox = False
        Me.VerFlessGP.Location = New System.Drawing.Point(3, 3)
        Me.VerFlessGP.Name = "VerFlessGP"
        Me.VerFlessGP.Size = New System.Drawing.Size(184, 100)
        Me.VerFlessGP.Style.BackColor = System.Drawing.Color.White
        Me.VerFlessGP.Style.BackColor2 = System.Drawing.Color.White
        Me.VerFlessGP.Style.BackColorGradientAngle = 90
        Me.VerFlessGP.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerFlessGP.Style.BorderBottomWidth = 1
        Me.VerFlessGP.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.VerFlessGP.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerFlessGP.Style.BorderLeftWidth = 1
        Me.VerFlessGP.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerFlessGP.Style.BorderRightWidth = 1
        Me.VerFlessGP.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerFlessGP.Style.BorderTopWidth = 1
        Me.VerFlessGP.Style.Class = ""
        Me.VerFlessGP.Style.CornerDiameter = 4
        Me.VerFlessGP.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.VerFlessGP.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.VerFlessGP.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.VerFlessGP.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.VerFlessGP.StyleMouseDown.Class = ""
        Me.VerFlessGP.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerFlessGP.StyleMouseOver.Class = ""
        Me.VerFlessGP.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerFlessGP.TabIndex = 7
        Me.VerFlessGP.Text = "Flessione"
        'DetailsFlessioneBT
        Me.DetailsFlessioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsFlessioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsFlessioneBT.Location = New System.Drawing.Point(21, 12)
        Me.DetailsFlessioneBT.Name = "DetailsFlessioneBT"
        Me.DetailsFlessioneBT.Size = New System.Drawing.Size(135, 23)
        Me.DetailsFlessioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DetailsFlessioneBT.TabIndex = 0
        Me.DetailsFlessioneBT.Text = "Mostra dettagli"
        Me.DetailsFlessioneBT.Visible = False
        'FlessioneLBL
        Me.FlessioneLBL.AutoSize = True
        Me.FlessioneLBL.BackgroundStyle.Class = ""
        Me.FlessioneLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FlessioneLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlessioneLBL.Location = New System.Drawing.Point(6, 52)
        Me.FlessioneLBL.Name = "FlessioneLBL"
        Me.FlessioneLBL.Size = New System.Drawing.Size(165, 15)
        Me.FlessioneLBL.TabIndex = 1
        Me.FlessioneLBL.Text = "VERIFICA NON SODDISFATTA"
        'FlessioneBT
        Me.FlessioneBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FlessioneBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.FlessioneBT.Enabled = False
        Me.FlessioneBT.Location = New System.Drawing.Point(21, 12)
        Me.FlessioneBT.Name = "FlessioneBT"
        Me.FlessioneBT.Size = New System.Drawing.Size(135, 23)
        Me.FlessioneBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.FlessioneBT.TabIndex = 0
        Me.FlessioneBT.Text = "Effettua verifica"
        'VerTaglioGP
        Me.VerTaglioGP.CanvasColor = System.Drawing.SystemColors.Control
        Me.VerTaglioGP.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.VerTaglioGP.Controls.Add(Me.TaglioLBL)
        Me.VerTaglioGP.Controls.Add(Me.DetailsTaglioBT)
        Me.VerTaglioGP.Controls.Add(Me.TaglioBT)
        Me.VerTaglioGP.DrawTitleBox = False
        Me.VerTaglioGP.Location = New System.Drawing.Point(193, 3)
        Me.VerTaglioGP.Name = "VerTaglioGP"
        Me.VerTaglioGP.Size = New System.Drawing.Size(184, 100)
        Me.VerTaglioGP.Style.BackColor = System.Drawing.Color.White
        Me.VerTaglioGP.Style.BackColor2 = System.Drawing.Color.White
        Me.VerTaglioGP.Style.BackColorGradientAngle = 90
        Me.VerTaglioGP.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerTaglioGP.Style.BorderBottomWidth = 1
        Me.VerTaglioGP.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.VerTaglioGP.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerTaglioGP.Style.BorderLeftWidth = 1
        Me.VerTaglioGP.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerTaglioGP.Style.BorderRightWidth = 1
        Me.VerTaglioGP.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerTaglioGP.Style.BorderTopWidth = 1
        Me.VerTaglioGP.Style.Class = ""
        Me.VerTaglioGP.Style.CornerDiameter = 4
        Me.VerTaglioGP.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.VerTaglioGP.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.VerTaglioGP.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.VerTaglioGP.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.VerTaglioGP.StyleMouseDown.Class = ""
        Me.VerTaglioGP.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerTaglioGP.StyleMouseOver.Class = ""
        Me.VerTaglioGP.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerTaglioGP.TabIndex = 8
        Me.VerTaglioGP.Text = "Taglio"
        'DetailsTaglioBT
        Me.DetailsTaglioBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsTaglioBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsTaglioBT.Location = New System.Drawing.Point(21, 13)
        Me.DetailsTaglioBT.Name = "DetailsTaglioBT"
        Me.DetailsTaglioBT.Size = New System.Drawing.Size(135, 23)
        Me.DetailsTaglioBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DetailsTaglioBT.TabIndex = 0
        Me.DetailsTaglioBT.Text = "Mostra dettagli"
        Me.DetailsTaglioBT.Visible = False
        'VerConfinBT
        Me.VerConfinBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.VerConfinBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.VerConfinBT.Enabled = False
        Me.VerConfinBT.Location = New System.Drawing.Point(19, 14)
        Me.VerConfinBT.Name = "VerConfinBT"
        Me.VerConfinBT.Size = New System.Drawing.Size(135, 23)
        Me.VerConfinBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.VerConfinBT.TabIndex = 0
        Me.VerConfinBT.Text = "Effettua verifica"
        'ConfinLBL
        Me.ConfinLBL.AutoSize = True
        Me.ConfinLBL.BackgroundStyle.Class = ""
        Me.ConfinLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ConfinLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfinLBL.Location = New System.Drawing.Point(8, 52)
        Me.ConfinLBL.Name = "ConfinLBL"
        Me.ConfinLBL.Size = New System.Drawing.Size(165, 15)
        Me.ConfinLBL.TabIndex = 1
        Me.ConfinLBL.Text = "VERIFICA NON SODDISFATTA"
        'DetailsConfinBT
        Me.DetailsConfinBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsConfinBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsConfinBT.Location = New System.Drawing.Point(19, 14)
        Me.DetailsConfinBT.Name = "DetailsConfinBT"
        Me.DetailsConfinBT.Size = New System.Drawing.Size(135, 23)
        Me.DetailsConfinBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DetailsConfinBT.TabIndex = 0
        Me.DetailsConfinBT.Text = "Mostra dettagli"
        Me.DetailsConfinBT.Visible = False
        'VerConfGP
        Me.VerConfGP.CanvasColor = System.Drawing.SystemColors.Control
        Me.VerConfGP.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.VerConfGP.Controls.Add(Me.DetailsConfinBT)
        Me.VerConfGP.Controls.Add(Me.ConfinLBL)
        Me.VerConfGP.Controls.Add(Me.VerConfinBT)
        Me.VerConfGP.DrawTitleBox = False
        Me.VerConfGP.Location = New System.Drawing.Point(101, 109)
        Me.VerConfGP.Name = "VerConfGP"
        Me.VerConfGP.Size = New System.Drawing.Size(184, 100)
        Me.VerConfGP.Style.BackColor = System.Drawing.Color.White
        Me.VerConfGP.Style.BackColor2 = System.Drawing.Color.White
        Me.VerConfGP.Style.BackColorGradientAngle = 90
        Me.VerConfGP.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerConfGP.Style.BorderBottomWidth = 1
        Me.VerConfGP.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.VerConfGP.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerConfGP.Style.BorderLeftWidth = 1
        Me.VerConfGP.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerConfGP.Style.BorderRightWidth = 1
        Me.VerConfGP.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.VerConfGP.Style.BorderTopWidth = 1
        Me.VerConfGP.Style.Class = ""
        Me.VerConfGP.Style.CornerDiameter = 4
        Me.VerConfGP.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.VerConfGP.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.VerConfGP.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.VerConfGP.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.VerConfGP.StyleMouseDown.Class = ""
        Me.VerConfGP.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerConfGP.StyleMouseOver.Class = ""
        Me.VerConfGP.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerConfGP.TabIndex = 9
        Me.VerConfGP.Text = "Confinamento"
        'GroupPanel7
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.VerConfGP)
        Me.GroupPanel7.Controls.Add(Me.VerFlessGP)
        Me.GroupPanel7.Controls.Add(Me.VerTaglioGP)
        Me.GroupPanel7.DrawTitleBox = False
        Me.GroupPanel7.Location = New System.Drawing.Point(519, 162)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(387, 239)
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
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel7.StyleMouseDown.Class = ""
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.StyleMouseOver.Class = ""
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 9
        Me.GroupPanel7.Text = "Verifiche"
        'PictureBox2
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(808, 81)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        'RinforzoPilastro
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(920, 539)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.RelazioneGP)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel7)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupPanel10)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RinforzoPilastro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pilastro in c.a."
        Me.RelazioneGP.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanelConfin.ResumeLayout(False)
        Me.GroupPanelConfin.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel14.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.VerFlessGP.ResumeLayout(False)
        Me.VerFlessGP.PerformLayout()
        Me.VerTaglioGP.ResumeLayout(False)
        Me.VerTaglioGP.PerformLayout()
        Me.VerConfGP.ResumeLayout(False)
        Me.VerConfGP.PerformLayout()
        Me.GroupPanel7.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
