<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RinforzoTaglio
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RinforzoTaglio))
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.TipRinfCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.MatRinfCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.ProdCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Dispos2CB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.DisposCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.EsposCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ProtettiviCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX76 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.epsfkTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ffkTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.bfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.InfoHwLBL = New DevComponents.DotNetBar.LabelX()
        Me.InfoBeta = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.tfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.nsTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.lbTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.hwTBB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PassoTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.betaTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ledTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.HwTB = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SaveVBT = New DevComponents.DotNetBar.ButtonX()
        Me.BalloonTaglio = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupPanel10.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupPanel10
        '
        Me.GroupPanel10.AutoSize = True
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.LabelX56)
        Me.GroupPanel10.Controls.Add(Me.LabelX52)
        Me.GroupPanel10.Controls.Add(Me.LabelX53)
        Me.GroupPanel10.Controls.Add(Me.TipRinfCB)
        Me.GroupPanel10.Controls.Add(Me.LabelX54)
        Me.GroupPanel10.Controls.Add(Me.MatRinfCB)
        Me.GroupPanel10.Controls.Add(Me.LabelX1)
        Me.GroupPanel10.Controls.Add(Me.LabelX55)
        Me.GroupPanel10.Controls.Add(Me.ProdCB)
        Me.GroupPanel10.Controls.Add(Me.Dispos2CB)
        Me.GroupPanel10.Controls.Add(Me.DisposCB)
        Me.GroupPanel10.Controls.Add(Me.EsposCB)
        Me.GroupPanel10.Controls.Add(Me.ProtettiviCB)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(362, 251)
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
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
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
        Me.GroupPanel10.TabIndex = 1
        Me.GroupPanel10.Text = "Tipologia rinforzo"
        '
        'LabelX56
        '
        Me.LabelX56.AutoSize = True
        '
        '
        '
        Me.LabelX56.BackgroundStyle.Class = ""
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Location = New System.Drawing.Point(16, 163)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(252, 52)
        Me.LabelX56.TabIndex = 0
        Me.LabelX56.Text = resources.GetString("LabelX56.Text")
        '
        'LabelX52
        '
        Me.LabelX52.AutoSize = True
        '
        '
        '
        Me.LabelX52.BackgroundStyle.Class = ""
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Location = New System.Drawing.Point(16, 16)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(50, 15)
        Me.LabelX52.TabIndex = 0
        Me.LabelX52.Text = "Tipologia:"
        '
        'LabelX53
        '
        Me.LabelX53.AutoSize = True
        '
        '
        '
        Me.LabelX53.BackgroundStyle.Class = ""
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Location = New System.Drawing.Point(16, 42)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(51, 15)
        Me.LabelX53.TabIndex = 0
        Me.LabelX53.Text = "Materiale:"
        '
        'TipRinfCB
        '
        Me.TipRinfCB.DisplayMember = "Text"
        Me.TipRinfCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TipRinfCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipRinfCB.FormattingEnabled = True
        Me.TipRinfCB.ItemHeight = 14
        Me.TipRinfCB.Location = New System.Drawing.Point(87, 13)
        Me.TipRinfCB.Name = "TipRinfCB"
        Me.TipRinfCB.Size = New System.Drawing.Size(121, 20)
        Me.TipRinfCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TipRinfCB.TabIndex = 1
        '
        'LabelX54
        '
        Me.LabelX54.AutoSize = True
        '
        '
        '
        Me.LabelX54.BackgroundStyle.Class = ""
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Location = New System.Drawing.Point(16, 68)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(47, 15)
        Me.LabelX54.TabIndex = 0
        Me.LabelX54.Text = "Prodotto:"
        '
        'MatRinfCB
        '
        Me.MatRinfCB.DisplayMember = "Text"
        Me.MatRinfCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MatRinfCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MatRinfCB.FormattingEnabled = True
        Me.MatRinfCB.ItemHeight = 14
        Me.MatRinfCB.Location = New System.Drawing.Point(87, 39)
        Me.MatRinfCB.Name = "MatRinfCB"
        Me.MatRinfCB.Size = New System.Drawing.Size(121, 20)
        Me.MatRinfCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MatRinfCB.TabIndex = 2
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(16, 119)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(68, 15)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Disposizione:"
        '
        'LabelX55
        '
        Me.LabelX55.AutoSize = True
        '
        '
        '
        Me.LabelX55.BackgroundStyle.Class = ""
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Location = New System.Drawing.Point(16, 94)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(65, 15)
        Me.LabelX55.TabIndex = 0
        Me.LabelX55.Text = "Esposizione:"
        '
        'ProdCB
        '
        Me.ProdCB.DisplayMember = "Text"
        Me.ProdCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ProdCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProdCB.FormattingEnabled = True
        Me.ProdCB.ItemHeight = 14
        Me.ProdCB.Location = New System.Drawing.Point(87, 65)
        Me.ProdCB.Name = "ProdCB"
        Me.ProdCB.Size = New System.Drawing.Size(242, 20)
        Me.ProdCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ProdCB.TabIndex = 3
        '
        'Dispos2CB
        '
        Me.Dispos2CB.DisplayMember = "Text"
        Me.Dispos2CB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Dispos2CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dispos2CB.FormattingEnabled = True
        Me.Dispos2CB.ItemHeight = 14
        Me.Dispos2CB.Location = New System.Drawing.Point(214, 117)
        Me.Dispos2CB.Name = "Dispos2CB"
        Me.Dispos2CB.Size = New System.Drawing.Size(121, 20)
        Me.Dispos2CB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Dispos2CB.TabIndex = 6
        '
        'DisposCB
        '
        Me.DisposCB.DisplayMember = "Text"
        Me.DisposCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DisposCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DisposCB.FormattingEnabled = True
        Me.DisposCB.ItemHeight = 14
        Me.DisposCB.Location = New System.Drawing.Point(87, 117)
        Me.DisposCB.Name = "DisposCB"
        Me.DisposCB.Size = New System.Drawing.Size(121, 20)
        Me.DisposCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DisposCB.TabIndex = 5
        '
        'EsposCB
        '
        Me.EsposCB.DisplayMember = "Text"
        Me.EsposCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.EsposCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EsposCB.FormattingEnabled = True
        Me.EsposCB.ItemHeight = 14
        Me.EsposCB.Location = New System.Drawing.Point(87, 91)
        Me.EsposCB.Name = "EsposCB"
        Me.EsposCB.Size = New System.Drawing.Size(121, 20)
        Me.EsposCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.EsposCB.TabIndex = 4
        '
        'ProtettiviCB
        '
        Me.ProtettiviCB.DisplayMember = "Text"
        Me.ProtettiviCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ProtettiviCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProtettiviCB.FormattingEnabled = True
        Me.ProtettiviCB.ItemHeight = 14
        Me.ProtettiviCB.Location = New System.Drawing.Point(276, 181)
        Me.ProtettiviCB.Name = "ProtettiviCB"
        Me.ProtettiviCB.Size = New System.Drawing.Size(59, 20)
        Me.ProtettiviCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ProtettiviCB.TabIndex = 7
        '
        'GroupPanel9
        '
        Me.GroupPanel9.AutoSize = True
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.LabelX78)
        Me.GroupPanel9.Controls.Add(Me.LabelX76)
        Me.GroupPanel9.Controls.Add(Me.LabelX70)
        Me.GroupPanel9.Controls.Add(Me.epsfkTB)
        Me.GroupPanel9.Controls.Add(Me.ffkTB)
        Me.GroupPanel9.Controls.Add(Me.EfTB)
        Me.GroupPanel9.Controls.Add(Me.LabelX73)
        Me.GroupPanel9.Controls.Add(Me.LabelX72)
        Me.GroupPanel9.Controls.Add(Me.LabelX75)
        Me.GroupPanel9.Controls.Add(Me.LabelX77)
        Me.GroupPanel9.Controls.Add(Me.LabelX71)
        Me.GroupPanel9.Controls.Add(Me.LabelX67)
        Me.GroupPanel9.Controls.Add(Me.LabelX69)
        Me.GroupPanel9.DrawTitleBox = False
        Me.GroupPanel9.Location = New System.Drawing.Point(318, 270)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(280, 134)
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
        Me.GroupPanel9.TabIndex = 3
        Me.GroupPanel9.Text = "Caratteristiche meccaniche"
        '
        'LabelX78
        '
        Me.LabelX78.AutoSize = True
        Me.LabelX78.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX78.BackgroundStyle.Class = ""
        Me.LabelX78.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX78.Location = New System.Drawing.Point(77, 92)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(10, 13)
        Me.LabelX78.TabIndex = 4
        Me.LabelX78.Text = "fk"
        '
        'LabelX76
        '
        Me.LabelX76.AutoSize = True
        '
        '
        '
        Me.LabelX76.BackgroundStyle.Class = ""
        Me.LabelX76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX76.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX76.Location = New System.Drawing.Point(71, 85)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(21, 16)
        Me.LabelX76.TabIndex = 5
        Me.LabelX76.Text = "e    :"
        '
        'LabelX70
        '
        Me.LabelX70.AutoSize = True
        '
        '
        '
        Me.LabelX70.BackgroundStyle.Class = ""
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Location = New System.Drawing.Point(11, 74)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(136, 27)
        Me.LabelX70.TabIndex = 0
        Me.LabelX70.Text = "Deformazione caratteristica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del rinforzo"
        '
        'epsfkTB
        '
        '
        '
        '
        Me.epsfkTB.Border.Class = "TextBoxBorder"
        Me.epsfkTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.epsfkTB.Enabled = False
        Me.epsfkTB.Location = New System.Drawing.Point(154, 78)
        Me.epsfkTB.Name = "epsfkTB"
        Me.epsfkTB.Size = New System.Drawing.Size(86, 20)
        Me.epsfkTB.TabIndex = 3
        '
        'ffkTB
        '
        '
        '
        '
        Me.ffkTB.Border.Class = "TextBoxBorder"
        Me.ffkTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ffkTB.Enabled = False
        Me.ffkTB.Location = New System.Drawing.Point(154, 43)
        Me.ffkTB.Name = "ffkTB"
        Me.ffkTB.Size = New System.Drawing.Size(86, 20)
        Me.ffkTB.TabIndex = 3
        '
        'EfTB
        '
        '
        '
        '
        Me.EfTB.Border.Class = "TextBoxBorder"
        Me.EfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EfTB.Enabled = False
        Me.EfTB.Location = New System.Drawing.Point(154, 10)
        Me.EfTB.Name = "EfTB"
        Me.EfTB.Size = New System.Drawing.Size(86, 20)
        Me.EfTB.TabIndex = 3
        '
        'LabelX73
        '
        Me.LabelX73.AutoSize = True
        '
        '
        '
        Me.LabelX73.BackgroundStyle.Class = ""
        Me.LabelX73.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX73.Location = New System.Drawing.Point(246, 81)
        Me.LabelX73.Name = "LabelX73"
        Me.LabelX73.Size = New System.Drawing.Size(12, 15)
        Me.LabelX73.TabIndex = 4
        Me.LabelX73.Text = "%"
        '
        'LabelX72
        '
        Me.LabelX72.AutoSize = True
        '
        '
        '
        Me.LabelX72.BackgroundStyle.Class = ""
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX72.Location = New System.Drawing.Point(246, 44)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(25, 15)
        Me.LabelX72.TabIndex = 4
        Me.LabelX72.Text = "MPa"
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
        Me.LabelX75.Location = New System.Drawing.Point(126, 55)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(10, 13)
        Me.LabelX75.TabIndex = 4
        Me.LabelX75.Text = "fk"
        '
        'LabelX77
        '
        Me.LabelX77.AutoSize = True
        Me.LabelX77.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX77.BackgroundStyle.Class = ""
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX77.Location = New System.Drawing.Point(103, 15)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(5, 13)
        Me.LabelX77.TabIndex = 4
        Me.LabelX77.Text = "f"
        '
        'LabelX71
        '
        Me.LabelX71.AutoSize = True
        '
        '
        '
        Me.LabelX71.BackgroundStyle.Class = ""
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(246, 12)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(25, 15)
        Me.LabelX71.TabIndex = 4
        Me.LabelX71.Text = "MPa"
        '
        'LabelX67
        '
        Me.LabelX67.AutoSize = True
        '
        '
        '
        Me.LabelX67.BackgroundStyle.Class = ""
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Location = New System.Drawing.Point(13, 12)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(98, 15)
        Me.LabelX67.TabIndex = 0
        Me.LabelX67.Text = "Modulo elastico E  :"
        '
        'LabelX69
        '
        Me.LabelX69.AutoSize = True
        '
        '
        '
        Me.LabelX69.BackgroundStyle.Class = ""
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Location = New System.Drawing.Point(13, 38)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(129, 27)
        Me.LabelX69.TabIndex = 0
        Me.LabelX69.Text = "Resistenza caratteristica  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a trazione del rinforzo f    :"
        '
        'bfTB
        '
        '
        '
        '
        Me.bfTB.Border.Class = "TextBoxBorder"
        Me.bfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bfTB.Location = New System.Drawing.Point(169, 9)
        Me.bfTB.Name = "bfTB"
        Me.bfTB.Size = New System.Drawing.Size(88, 20)
        Me.bfTB.TabIndex = 1
        '
        'LabelX57
        '
        Me.LabelX57.AutoSize = True
        '
        '
        '
        Me.LabelX57.BackgroundStyle.Class = ""
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Location = New System.Drawing.Point(15, 10)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(114, 15)
        Me.LabelX57.TabIndex = 10
        Me.LabelX57.Text = "Larghezza rinforzo b   :"
        '
        'GroupPanel8
        '
        Me.GroupPanel8.AutoSize = True
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.InfoHwLBL)
        Me.GroupPanel8.Controls.Add(Me.InfoBeta)
        Me.GroupPanel8.Controls.Add(Me.LabelX60)
        Me.GroupPanel8.Controls.Add(Me.tfTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX59)
        Me.GroupPanel8.Controls.Add(Me.LabelX66)
        Me.GroupPanel8.Controls.Add(Me.LabelX4)
        Me.GroupPanel8.Controls.Add(Me.LabelX10)
        Me.GroupPanel8.Controls.Add(Me.LabelX13)
        Me.GroupPanel8.Controls.Add(Me.LabelX7)
        Me.GroupPanel8.Controls.Add(Me.LabelX64)
        Me.GroupPanel8.Controls.Add(Me.LabelX12)
        Me.GroupPanel8.Controls.Add(Me.LabelX8)
        Me.GroupPanel8.Controls.Add(Me.LabelX9)
        Me.GroupPanel8.Controls.Add(Me.LabelX3)
        Me.GroupPanel8.Controls.Add(Me.LabelX68)
        Me.GroupPanel8.Controls.Add(Me.nsTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX65)
        Me.GroupPanel8.Controls.Add(Me.lbTB)
        Me.GroupPanel8.Controls.Add(Me.hwTBB)
        Me.GroupPanel8.Controls.Add(Me.PassoTB)
        Me.GroupPanel8.Controls.Add(Me.betaTB)
        Me.GroupPanel8.Controls.Add(Me.ledTB)
        Me.GroupPanel8.Controls.Add(Me.bfTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX58)
        Me.GroupPanel8.Controls.Add(Me.HwTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX57)
        Me.GroupPanel8.Controls.Add(Me.LabelX6)
        Me.GroupPanel8.Controls.Add(Me.LabelX2)
        Me.GroupPanel8.Controls.Add(Me.LabelX62)
        Me.GroupPanel8.Controls.Add(Me.LabelX61)
        Me.GroupPanel8.Controls.Add(Me.LabelX63)
        Me.GroupPanel8.Controls.Add(Me.LabelX5)
        Me.GroupPanel8.DrawTitleBox = False
        Me.GroupPanel8.Location = New System.Drawing.Point(12, 270)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(300, 277)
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
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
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
        Me.GroupPanel8.TabIndex = 2
        Me.GroupPanel8.Text = "Caratteristiche geometriche"
        '
        'InfoHwLBL
        '
        Me.InfoHwLBL.AutoSize = True
        '
        '
        '
        Me.InfoHwLBL.BackgroundStyle.Class = ""
        Me.InfoHwLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InfoHwLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoHwLBL.Location = New System.Drawing.Point(131, 200)
        Me.InfoHwLBL.Name = "InfoHwLBL"
        Me.InfoHwLBL.Size = New System.Drawing.Size(9, 15)
        Me.InfoHwLBL.TabIndex = 22
        Me.InfoHwLBL.Text = "?"
        '
        'InfoBeta
        '
        Me.InfoBeta.AutoSize = True
        '
        '
        '
        Me.InfoBeta.BackgroundStyle.Class = ""
        Me.InfoBeta.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InfoBeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBeta.Location = New System.Drawing.Point(131, 169)
        Me.InfoBeta.Name = "InfoBeta"
        Me.InfoBeta.Size = New System.Drawing.Size(9, 15)
        Me.InfoBeta.TabIndex = 22
        Me.InfoBeta.Text = "?"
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
        Me.LabelX60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX60.Location = New System.Drawing.Point(112, 39)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(5, 13)
        Me.LabelX60.TabIndex = 20
        Me.LabelX60.Text = "f"
        '
        'tfTB
        '
        '
        '
        '
        Me.tfTB.Border.Class = "TextBoxBorder"
        Me.tfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tfTB.Enabled = False
        Me.tfTB.Location = New System.Drawing.Point(169, 35)
        Me.tfTB.Name = "tfTB"
        Me.tfTB.Size = New System.Drawing.Size(88, 20)
        Me.tfTB.TabIndex = 2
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
        Me.LabelX59.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX59.Location = New System.Drawing.Point(118, 15)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(5, 13)
        Me.LabelX59.TabIndex = 21
        Me.LabelX59.Text = "f"
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        '
        '
        '
        Me.LabelX66.BackgroundStyle.Class = ""
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Location = New System.Drawing.Point(263, 36)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(21, 15)
        Me.LabelX66.TabIndex = 4
        Me.LabelX66.Text = "mm"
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
        Me.LabelX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(61, 103)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(13, 13)
        Me.LabelX4.TabIndex = 19
        Me.LabelX4.Text = "ed"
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
        Me.LabelX10.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(67, 169)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(9, 16)
        Me.LabelX10.TabIndex = 19
        Me.LabelX10.Text = "b"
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
        Me.LabelX13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(86, 206)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(9, 13)
        Me.LabelX13.TabIndex = 19
        Me.LabelX13.Text = "w"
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
        Me.LabelX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(125, 231)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(5, 13)
        Me.LabelX7.TabIndex = 19
        Me.LabelX7.Text = "f"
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
        Me.LabelX64.Location = New System.Drawing.Point(51, 139)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(8, 13)
        Me.LabelX64.TabIndex = 19
        Me.LabelX64.Text = "b"
        '
        'LabelX12
        '
        Me.LabelX12.AutoSize = True
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(263, 197)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(21, 15)
        Me.LabelX12.TabIndex = 4
        Me.LabelX12.Text = "mm"
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(263, 226)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(21, 15)
        Me.LabelX8.TabIndex = 4
        Me.LabelX8.Text = "mm"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(263, 164)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(7, 15)
        Me.LabelX9.TabIndex = 4
        Me.LabelX9.Text = "°"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(263, 130)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(21, 15)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "mm"
        '
        'LabelX68
        '
        Me.LabelX68.AutoSize = True
        '
        '
        '
        Me.LabelX68.BackgroundStyle.Class = ""
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Location = New System.Drawing.Point(263, 94)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(21, 15)
        Me.LabelX68.TabIndex = 4
        Me.LabelX68.Text = "mm"
        '
        'nsTB
        '
        '
        '
        '
        Me.nsTB.Border.Class = "TextBoxBorder"
        Me.nsTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nsTB.Location = New System.Drawing.Point(169, 61)
        Me.nsTB.Name = "nsTB"
        Me.nsTB.Size = New System.Drawing.Size(88, 20)
        Me.nsTB.TabIndex = 3
        '
        'LabelX65
        '
        Me.LabelX65.AutoSize = True
        '
        '
        '
        Me.LabelX65.BackgroundStyle.Class = ""
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Location = New System.Drawing.Point(263, 10)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(21, 15)
        Me.LabelX65.TabIndex = 4
        Me.LabelX65.Text = "mm"
        '
        'lbTB
        '
        '
        '
        '
        Me.lbTB.Border.Class = "TextBoxBorder"
        Me.lbTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbTB.Location = New System.Drawing.Point(169, 129)
        Me.lbTB.Name = "lbTB"
        Me.lbTB.Size = New System.Drawing.Size(88, 20)
        Me.lbTB.TabIndex = 5
        '
        'hwTBB
        '
        '
        '
        '
        Me.hwTBB.Border.Class = "TextBoxBorder"
        Me.hwTBB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.hwTBB.Location = New System.Drawing.Point(169, 196)
        Me.hwTBB.Name = "hwTBB"
        Me.hwTBB.Size = New System.Drawing.Size(88, 20)
        Me.hwTBB.TabIndex = 7
        '
        'PassoTB
        '
        '
        '
        '
        Me.PassoTB.Border.Class = "TextBoxBorder"
        Me.PassoTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PassoTB.Location = New System.Drawing.Point(169, 225)
        Me.PassoTB.Name = "PassoTB"
        Me.PassoTB.Size = New System.Drawing.Size(88, 20)
        Me.PassoTB.TabIndex = 7
        '
        'betaTB
        '
        '
        '
        '
        Me.betaTB.Border.Class = "TextBoxBorder"
        Me.betaTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betaTB.Location = New System.Drawing.Point(169, 163)
        Me.betaTB.Name = "betaTB"
        Me.betaTB.Size = New System.Drawing.Size(88, 20)
        Me.betaTB.TabIndex = 6
        '
        'ledTB
        '
        '
        '
        '
        Me.ledTB.Border.Class = "TextBoxBorder"
        Me.ledTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ledTB.Enabled = False
        Me.ledTB.Location = New System.Drawing.Point(169, 92)
        Me.ledTB.Name = "ledTB"
        Me.ledTB.Size = New System.Drawing.Size(88, 20)
        Me.ledTB.TabIndex = 4
        Me.ledTB.TabStop = False
        '
        'LabelX58
        '
        Me.LabelX58.AutoSize = True
        '
        '
        '
        Me.LabelX58.BackgroundStyle.Class = ""
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(15, 36)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(106, 15)
        Me.LabelX58.TabIndex = 11
        Me.LabelX58.Text = "Spessore rinforzo t   :"
        '
        'HwTB
        '
        Me.HwTB.AutoSize = True
        '
        '
        '
        Me.HwTB.BackgroundStyle.Class = ""
        Me.HwTB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HwTB.Location = New System.Drawing.Point(16, 191)
        Me.HwTB.Name = "HwTB"
        Me.HwTB.Size = New System.Drawing.Size(95, 27)
        Me.HwTB.TabIndex = 13
        Me.HwTB.Text = "Altezza interessata " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dal rinforzo (h    ):"
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(16, 226)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(122, 15)
        Me.LabelX6.TabIndex = 13
        Me.LabelX6.Text = "Passo delle strisce (p   ):"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(15, 124)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(125, 27)
        Me.LabelX2.TabIndex = 13
        Me.LabelX2.Text = "Lunghezza di ancoraggio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "scelta l   :"
        '
        'LabelX62
        '
        Me.LabelX62.AutoSize = True
        Me.LabelX62.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX62.BackgroundStyle.Class = ""
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX62.Location = New System.Drawing.Point(94, 67)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(7, 13)
        Me.LabelX62.TabIndex = 18
        Me.LabelX62.Text = "s"
        '
        'LabelX61
        '
        Me.LabelX61.AutoSize = True
        '
        '
        '
        Me.LabelX61.BackgroundStyle.Class = ""
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Location = New System.Drawing.Point(15, 62)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(89, 15)
        Me.LabelX61.TabIndex = 12
        Me.LabelX61.Text = "Numero strati n   :"
        '
        'LabelX63
        '
        Me.LabelX63.AutoSize = True
        '
        '
        '
        Me.LabelX63.BackgroundStyle.Class = ""
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(15, 88)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(125, 27)
        Me.LabelX63.TabIndex = 13
        Me.LabelX63.Text = "Lunghezza di ancoraggio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ottimale l     :"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(16, 158)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(109, 27)
        Me.LabelX5.TabIndex = 13
        Me.LabelX5.Text = "Angolo di inclinazione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "delle fibre    :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(381, 99)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(218, 68)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'SaveVBT
        '
        Me.SaveVBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SaveVBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SaveVBT.Location = New System.Drawing.Point(318, 524)
        Me.SaveVBT.Name = "SaveVBT"
        Me.SaveVBT.Size = New System.Drawing.Size(281, 23)
        Me.SaveVBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SaveVBT.TabIndex = 24
        Me.SaveVBT.Text = "Salva modifiche"
        '
        'BalloonTaglio
        '
        Me.BalloonTaglio.DefaultBalloonWidth = 150
        Me.BalloonTaglio.InitialDelay = 50
        '
        'RinforzoTaglio
        '
        Me.AcceptButton = Me.SaveVBT
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(610, 553)
        Me.Controls.Add(Me.SaveVBT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupPanel9)
        Me.Controls.Add(Me.GroupPanel10)
        Me.Controls.Add(Me.GroupPanel8)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RinforzoTaglio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rinforzo a taglio"
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel8.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX56 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX53 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TipRinfCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX54 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MatRinfCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX55 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ProdCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents EsposCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ProtettiviCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX76 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX70 As DevComponents.DotNetBar.LabelX
    Friend WithEvents epsfkTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ffkTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX73 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ledTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents nsTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX62 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX64 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX59 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveVBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DisposCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Dispos2CB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PassoTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents betaTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents hwTBB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HwTB As DevComponents.DotNetBar.LabelX
    Friend WithEvents InfoHwLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents InfoBeta As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonTaglio As DevComponents.DotNetBar.BalloonTip
End Class
