Imports DevComponents.DotNetBar
Partial Class RinforzoNodi
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTA: la procedura che segue è obbligatoria per Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RinforzoNodi))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BTN_CTamp = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.FattConfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LvLConCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TaglioPannNodoBT = New DevComponents.DotNetBar.ButtonX()
        Me.AzTampBT = New DevComponents.DotNetBar.ButtonX()
        Me.TagPannNodoCB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.AzTampCB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GenRelBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.VerLBL = New DevComponents.DotNetBar.LabelX()
        Me.DetailsVerificheNodiBT = New DevComponents.DotNetBar.ButtonX()
        Me.VerifBT = New DevComponents.DotNetBar.ButtonX()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NodoN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminiDiServizioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuPritaTraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_CTrave = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel12 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BTN_CPilINF = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BTN_CPilSUP = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_Piano = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BTN_Materiali = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel14.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel12.SuspendLayout()
        Me.GroupPanel13.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.SuspendLayout()
        'StyleManager1
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        'GroupPanel5
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.BTN_CTamp)
        Me.GroupPanel5.DrawTitleBox = False
        Me.GroupPanel5.Location = New System.Drawing.Point(12, 183)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(224, 80)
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
        Me.GroupPanel5.Text = "Caratteristiche tamponatura"
        'BTN_CTamp
        Me.BTN_CTamp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTN_CTamp.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTN_CTamp.Location = New System.Drawing.Point(73, 16)
        Me.BTN_CTamp.Name = "BTN_CTamp"
        Me.BTN_CTamp.Size = New System.Drawing.Size(75, 23)
        Me.BTN_CTamp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTN_CTamp.TabIndex = 1
        Me.BTN_CTamp.Text = "Definisci..."
        'GroupPanel14
        Me.GroupPanel14.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel14.Controls.Add(Me.FattConfTB)
        Me.GroupPanel14.Controls.Add(Me.LabelX1)
        Me.GroupPanel14.Controls.Add(Me.LvLConCB)
        Me.GroupPanel14.Controls.Add(Me.LabelX32)
        Me.GroupPanel14.DrawTitleBox = False
        Me.GroupPanel14.Location = New System.Drawing.Point(14, 27)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(224, 87)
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
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.White
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(13, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(116, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Livello di conoscenza:"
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
        'LabelX32
        Me.LabelX32.BackColor = System.Drawing.Color.White
        Me.LabelX32.BackgroundStyle.Class = ""
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(13, 32)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(116, 23)
        Me.LabelX32.TabIndex = 0
        Me.LabelX32.Text = "Fattore di confidenza:"
        'GroupPanel7
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.TaglioPannNodoBT)
        Me.GroupPanel7.Controls.Add(Me.AzTampBT)
        Me.GroupPanel7.Controls.Add(Me.TagPannNodoCB)
        Me.GroupPanel7.Controls.Add(Me.AzTampCB)
        Me.GroupPanel7.DrawTitleBox = False
        Me.GroupPanel7.Location = New System.Drawing.Point(12, 360)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(456, 78)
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
        Me.GroupPanel7.TabIndex = 8
        Me.GroupPanel7.Text = "Rinforzo"
        'TaglioPannNodoBT
        Me.TaglioPannNodoBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TaglioPannNodoBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TaglioPannNodoBT.Location = New System.Drawing.Point(359, 29)
        Me.TaglioPannNodoBT.Name = "TaglioPannNodoBT"
        Me.TaglioPannNodoBT.Size = New System.Drawing.Size(75, 20)
        Me.TaglioPannNodoBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TaglioPannNodoBT.TabIndex = 5
        Me.TaglioPannNodoBT.Text = "Modifica"
        Me.TaglioPannNodoBT.Visible = False
        'AzTampBT
        Me.AzTampBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AzTampBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AzTampBT.Location = New System.Drawing.Point(359, 3)
        Me.AzTampBT.Name = "AzTampBT"
        Me.AzTampBT.Size = New System.Drawing.Size(75, 20)
        Me.AzTampBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AzTampBT.TabIndex = 5
        Me.AzTampBT.Text = "Modifica"
        Me.AzTampBT.Visible = False
        'TagPannNodoCB
        Me.TagPannNodoCB.AutoSize = True
        Me.TagPannNodoCB.BackgroundStyle.Class = ""
        Me.TagPannNodoCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TagPannNodoCB.Location = New System.Drawing.Point(20, 31)
        Me.TagPannNodoCB.Name = "TagPannNodoCB"
        Me.TagPannNodoCB.Size = New System.Drawing.Size(203, 15)
        Me.TagPannNodoCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TagPannNodoCB.TabIndex = 2
        Me.TagPannNodoCB.Text = "Rinforzo a taglio del pannello di nodo"
        'AzTampCB
        Me.AzTampCB.AutoSize = True
        Me.AzTampCB.BackgroundStyle.Class = ""
        Me.AzTampCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AzTampCB.Location = New System.Drawing.Point(20, 5)
        Me.AzTampCB.Name = "AzTampCB"
        Me.AzTampCB.Size = New System.Drawing.Size(330, 15)
        Me.AzTampCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AzTampCB.TabIndex = 1
        Me.AzTampCB.Text = "Rinforzo atto ad assorbire l'azione esercitata dalla tamponatura"
        'GroupPanel8
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.GroupPanel10)
        Me.GroupPanel8.Controls.Add(Me.GroupPanel9)
        Me.GroupPanel8.DrawTitleBox = False
        Me.GroupPanel8.Location = New System.Drawing.Point(474, 32)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(205, 251)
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
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel8.StyleMouseDown.Class = ""
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.StyleMouseOver.Class = ""
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 9
        Me.GroupPanel8.Text = "Verifiche e relazione"
        'GroupPanel10
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.GenRelBT)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Location = New System.Drawing.Point(3, 143)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(193, 84)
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
        Me.GroupPanel10.TabIndex = 11
        Me.GroupPanel10.Text = "Relazione"
        'GenRelBT
        Me.GenRelBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.GenRelBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.GenRelBT.Enabled = False
        Me.GenRelBT.Location = New System.Drawing.Point(42, 22)
        Me.GenRelBT.Name = "GenRelBT"
        Me.GenRelBT.Size = New System.Drawing.Size(102, 23)
        Me.GenRelBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GenRelBT.TabIndex = 1
        Me.GenRelBT.Text = "Genera relazione"
        'GroupPanel9
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.VerLBL)
        Me.GroupPanel9.Controls.Add(Me.DetailsVerificheNodiBT)
        Me.GroupPanel9.Controls.Add(Me.VerifBT)
        Me.GroupPanel9.DrawTitleBox = False
        Me.GroupPanel9.Location = New System.Drawing.Point(3, 9)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(193, 128)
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
        Me.GroupPanel9.StyleMouseDown.Class = ""
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.StyleMouseOver.Class = ""
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 10
        Me.GroupPanel9.Text = "Verifiche"
        'VerLBL
        Me.VerLBL.AutoSize = True
        Me.VerLBL.BackgroundStyle.Class = ""
        Me.VerLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerLBL.Location = New System.Drawing.Point(7, 70)
        Me.VerLBL.Name = "VerLBL"
        Me.VerLBL.Size = New System.Drawing.Size(174, 15)
        Me.VerLBL.TabIndex = 1
        Me.VerLBL.Text = "VERIFICHE NON SODDISFATTE"
        Me.VerLBL.Visible = False
        'DetailsVerificheNodiBT
        Me.DetailsVerificheNodiBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DetailsVerificheNodiBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DetailsVerificheNodiBT.Location = New System.Drawing.Point(42, 25)
        Me.DetailsVerificheNodiBT.Name = "DetailsVerificheNodiBT"
        Me.DetailsVerificheNodiBT.Size = New System.Drawing.Size(102, 23)
        Me.DetailsVerificheNodiBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DetailsVerificheNodiBT.TabIndex = 1
        Me.DetailsVerificheNodiBT.Text = "Mostra dettagli"
        Me.DetailsVerificheNodiBT.Visible = False
        'VerifBT
        Me.VerifBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.VerifBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.VerifBT.Enabled = False
        Me.VerifBT.Location = New System.Drawing.Point(42, 25)
        Me.VerifBT.Name = "VerifBT"
        Me.VerifBT.Size = New System.Drawing.Size(102, 23)
        Me.VerifBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.VerifBT.TabIndex = 1
        Me.VerifBT.Text = "Effettua verifiche"
        'PictureBox2
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(502, 338)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(162, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RelazioneToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(692, 24)
        Me.MenuStrip1.TabIndex = 9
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
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NodoN1ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        Me.FileDiEsempioToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FileDiEsempioToolStripMenuItem.Text = "File di esempio"
        'NodoN1ToolStripMenuItem
        Me.NodoN1ToolStripMenuItem.Name = "NodoN1ToolStripMenuItem"
        Me.NodoN1ToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.NodoN1ToolStripMenuItem.Text = "Nodo n.1"
        'ChiudiToolStripMenuItem
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        'RelazioneToolStripMenuItem
        Me.RelazioneToolStripMenuItem.Name = "RelazioneToolStripMenuItem"
        Me.RelazioneToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.RelazioneToolStripMenuItem.Text = "Relazione"
        'InfoToolStripMenuItem
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminiDiServizioToolStripMenuItem, Me.InformazioniSuPritaTraToolStripMenuItem})
        Me.InfoToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Underline)
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.InfoToolStripMenuItem.Text = "?"
        'TerminiDiServizioToolStripMenuItem
        Me.TerminiDiServizioToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TerminiDiServizioToolStripMenuItem.Name = "TerminiDiServizioToolStripMenuItem"
        Me.TerminiDiServizioToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.TerminiDiServizioToolStripMenuItem.Text = "Termini di Servizio"
        'InformazioniSuPritaTraToolStripMenuItem
        Me.InformazioniSuPritaTraToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.InformazioniSuPritaTraToolStripMenuItem.Name = "InformazioniSuPritaTraToolStripMenuItem"
        Me.InformazioniSuPritaTraToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.InformazioniSuPritaTraToolStripMenuItem.Text = "Informazioni su PritaTra"
        'BTN_CTrave
        Me.BTN_CTrave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTN_CTrave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTN_CTrave.Location = New System.Drawing.Point(73, 18)
        Me.BTN_CTrave.Name = "BTN_CTrave"
        Me.BTN_CTrave.Size = New System.Drawing.Size(75, 23)
        Me.BTN_CTrave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTN_CTrave.TabIndex = 1
        Me.BTN_CTrave.Text = "Definisci..."
        'GroupPanel1
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.BTN_CTrave)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 269)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(224, 80)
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
        Me.GroupPanel1.TabIndex = 6
        Me.GroupPanel1.Text = "Caratteristiche trave"
        'GroupPanel12
        Me.GroupPanel12.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel12.Controls.Add(Me.BTN_CPilINF)
        Me.GroupPanel12.DrawTitleBox = False
        Me.GroupPanel12.Location = New System.Drawing.Point(242, 269)
        Me.GroupPanel12.Name = "GroupPanel12"
        Me.GroupPanel12.Size = New System.Drawing.Size(224, 80)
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
        Me.GroupPanel12.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel12.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel12.StyleMouseDown.Class = ""
        Me.GroupPanel12.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel12.StyleMouseOver.Class = ""
        Me.GroupPanel12.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel12.TabIndex = 7
        Me.GroupPanel12.Text = "Caratteristiche pilastro inferiore"
        'BTN_CPilINF
        Me.BTN_CPilINF.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTN_CPilINF.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTN_CPilINF.Location = New System.Drawing.Point(73, 16)
        Me.BTN_CPilINF.Name = "BTN_CPilINF"
        Me.BTN_CPilINF.Size = New System.Drawing.Size(75, 23)
        Me.BTN_CPilINF.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTN_CPilINF.TabIndex = 1
        Me.BTN_CPilINF.Text = "Definisci..."
        'GroupPanel13
        Me.GroupPanel13.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel13.Controls.Add(Me.BTN_CPilSUP)
        Me.GroupPanel13.DrawTitleBox = False
        Me.GroupPanel13.Location = New System.Drawing.Point(242, 183)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(224, 80)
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
        Me.GroupPanel13.StyleMouseDown.Class = ""
        Me.GroupPanel13.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel13.StyleMouseOver.Class = ""
        Me.GroupPanel13.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel13.TabIndex = 5
        Me.GroupPanel13.Text = "Caratteristiche pilastro superiore"
        'BTN_CPilSUP
        Me.BTN_CPilSUP.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTN_CPilSUP.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTN_CPilSUP.Location = New System.Drawing.Point(73, 18)
        Me.BTN_CPilSUP.Name = "BTN_CPilSUP"
        Me.BTN_CPilSUP.Size = New System.Drawing.Size(75, 23)
        Me.BTN_CPilSUP.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTN_CPilSUP.TabIndex = 1
        Me.BTN_CPilSUP.Text = "Definisci..."
        'GroupPanel2
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.CB_Piano)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(244, 32)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(224, 82)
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
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Text = "Posizione nodo"
        'CB_Piano
        Me.CB_Piano.DisplayMember = "Text"
        Me.CB_Piano.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CB_Piano.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Piano.FormattingEnabled = True
        Me.CB_Piano.ItemHeight = 14
        Me.CB_Piano.Location = New System.Drawing.Point(71, 18)
        Me.CB_Piano.Name = "CB_Piano"
        Me.CB_Piano.Size = New System.Drawing.Size(111, 20)
        Me.CB_Piano.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Piano.TabIndex = 1
        'LabelX2
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.White
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(29, 21)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(34, 15)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "Piano:"
        'GroupPanel3
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.BTN_Materiali)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Location = New System.Drawing.Point(14, 120)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(454, 57)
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
        Me.GroupPanel3.StyleMouseDown.Class = ""
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.Class = ""
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 3
        Me.GroupPanel3.Text = "Materiali"
        'BTN_Materiali
        Me.BTN_Materiali.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTN_Materiali.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTN_Materiali.Location = New System.Drawing.Point(184, 5)
        Me.BTN_Materiali.Name = "BTN_Materiali"
        Me.BTN_Materiali.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Materiali.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTN_Materiali.TabIndex = 1
        Me.BTN_Materiali.Text = "Definisci..."
        'RinforzoNodi
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(692, 451)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupPanel8)
        Me.Controls.Add(Me.GroupPanel7)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel14)
        Me.Controls.Add(Me.GroupPanel13)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel12)
        Me.Controls.Add(Me.GroupPanel5)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RinforzoNodi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nodo esterno"
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel14.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel7.PerformLayout()
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel12.ResumeLayout(False)
        Me.GroupPanel13.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
