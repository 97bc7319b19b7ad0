<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RinforzoNodo
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RinforzoNodo))
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX76 = New DevComponents.DotNetBar.LabelX()
        Me.ffkTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.SaveRinfBT = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.TipRinfCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.MatRinfCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.ProdCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.EsposCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ProtettiviCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.epsfkTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.bfCB = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.tfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.gammaTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.nsTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.bfTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX78
        '
        Me.LabelX78.AutoSize = True
        Me.LabelX78.BackColor = System.Drawing.Color.White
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
        Me.LabelX76.BackgroundStyle.Class = ""
        Me.LabelX76.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX76.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX76.Location = New System.Drawing.Point(71, 85)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(21, 16)
        Me.LabelX76.TabIndex = 5
        Me.LabelX76.Text = "e    :"
        '
        'ffkTB
        '
        Me.ffkTB.Border.Class = "TextBoxBorder"
        Me.ffkTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ffkTB.Enabled = False
        Me.ffkTB.Location = New System.Drawing.Point(154, 43)
        Me.ffkTB.Name = "ffkTB"
        Me.ffkTB.Size = New System.Drawing.Size(86, 20)
        Me.ffkTB.TabIndex = 3
        Me.ffkTB.TabStop = False
        '
        'EfTB
        '
        Me.EfTB.Border.Class = "TextBoxBorder"
        Me.EfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EfTB.Enabled = False
        Me.EfTB.Location = New System.Drawing.Point(154, 10)
        Me.EfTB.Name = "EfTB"
        Me.EfTB.Size = New System.Drawing.Size(86, 20)
        Me.EfTB.TabIndex = 3
        Me.EfTB.TabStop = False
        '
        'LabelX73
        '
        Me.LabelX73.AutoSize = True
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
        Me.LabelX75.BackgroundStyle.Class = ""
        Me.LabelX75.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX75.Location = New System.Drawing.Point(126, 55)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(10, 13)
        Me.LabelX75.TabIndex = 4
        Me.LabelX75.Text = "fk"
        '
        'LabelX67
        '
        Me.LabelX67.AutoSize = True
        Me.LabelX67.BackgroundStyle.Class = ""
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Location = New System.Drawing.Point(13, 12)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(98, 15)
        Me.LabelX67.TabIndex = 0
        Me.LabelX67.Text = "Modulo elastico E  :"
        '
        'SaveRinfBT
        '
        Me.SaveRinfBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SaveRinfBT.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.SaveRinfBT.Location = New System.Drawing.Point(12, 375)
        Me.SaveRinfBT.Name = "SaveRinfBT"
        Me.SaveRinfBT.Size = New System.Drawing.Size(587, 23)
        Me.SaveRinfBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SaveRinfBT.TabIndex = 46
        Me.SaveRinfBT.Text = "Salva modifiche"
        '
        'LabelX77
        '
        Me.LabelX77.AutoSize = True
        Me.LabelX77.BackColor = System.Drawing.Color.White
        Me.LabelX77.BackgroundStyle.Class = ""
        Me.LabelX77.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX77.Location = New System.Drawing.Point(103, 15)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(5, 13)
        Me.LabelX77.TabIndex = 4
        Me.LabelX77.Text = "f"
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
        Me.GroupPanel10.Controls.Add(Me.LabelX55)
        Me.GroupPanel10.Controls.Add(Me.ProdCB)
        Me.GroupPanel10.Controls.Add(Me.EsposCB)
        Me.GroupPanel10.Controls.Add(Me.ProtettiviCB)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(362, 210)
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
        Me.GroupPanel10.TabIndex = 42
        Me.GroupPanel10.Text = "Tipologia rinforzo"
        '
        'LabelX56
        '
        Me.LabelX56.AutoSize = True
        Me.LabelX56.BackgroundStyle.Class = ""
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Location = New System.Drawing.Point(16, 126)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(252, 52)
        Me.LabelX56.TabIndex = 0
        Me.LabelX56.Text = resources.GetString("LabelX56.Text")
        '
        'LabelX52
        '
        Me.LabelX52.AutoSize = True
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
        'LabelX55
        '
        Me.LabelX55.AutoSize = True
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
        Me.ProtettiviCB.Location = New System.Drawing.Point(282, 150)
        Me.ProtettiviCB.Name = "ProtettiviCB"
        Me.ProtettiviCB.Size = New System.Drawing.Size(59, 20)
        Me.ProtettiviCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ProtettiviCB.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(381, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(218, 179)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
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
        Me.GroupPanel9.Location = New System.Drawing.Point(318, 228)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(280, 136)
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
        Me.GroupPanel9.TabIndex = 44
        Me.GroupPanel9.Text = "Caratteristiche meccaniche"
        '
        'LabelX70
        '
        Me.LabelX70.AutoSize = True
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
        Me.epsfkTB.Border.Class = "TextBoxBorder"
        Me.epsfkTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.epsfkTB.Enabled = False
        Me.epsfkTB.Location = New System.Drawing.Point(154, 78)
        Me.epsfkTB.Name = "epsfkTB"
        Me.epsfkTB.Size = New System.Drawing.Size(86, 20)
        Me.epsfkTB.TabIndex = 3
        Me.epsfkTB.TabStop = False
        '
        'LabelX71
        '
        Me.LabelX71.AutoSize = True
        Me.LabelX71.BackgroundStyle.Class = ""
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(246, 12)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(25, 15)
        Me.LabelX71.TabIndex = 4
        Me.LabelX71.Text = "MPa"
        '
        'LabelX69
        '
        Me.LabelX69.AutoSize = True
        Me.LabelX69.BackgroundStyle.Class = ""
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Location = New System.Drawing.Point(13, 38)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(129, 27)
        Me.LabelX69.TabIndex = 0
        Me.LabelX69.Text = "Resistenza caratteristica  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a trazione del rinforzo f    :"
        '
        'bfCB
        '
        Me.bfCB.DisplayMember = "Text"
        Me.bfCB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.bfCB.FormattingEnabled = True
        Me.bfCB.ItemHeight = 14
        Me.bfCB.Location = New System.Drawing.Point(162, 9)
        Me.bfCB.Name = "bfCB"
        Me.bfCB.Size = New System.Drawing.Size(88, 20)
        Me.bfCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bfCB.TabIndex = 39
        Me.bfCB.Visible = False
        '
        'tfTB
        '
        Me.tfTB.Border.Class = "TextBoxBorder"
        Me.tfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tfTB.Enabled = False
        Me.tfTB.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tfTB.FocusHighlightEnabled = True
        Me.tfTB.Location = New System.Drawing.Point(162, 35)
        Me.tfTB.Name = "tfTB"
        Me.tfTB.Size = New System.Drawing.Size(88, 20)
        Me.tfTB.TabIndex = 2
        Me.tfTB.TabStop = False
        '
        'gammaTB
        '
        Me.gammaTB.Border.Class = "TextBoxBorder"
        Me.gammaTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gammaTB.Location = New System.Drawing.Point(162, 87)
        Me.gammaTB.Name = "gammaTB"
        Me.gammaTB.Size = New System.Drawing.Size(88, 20)
        Me.gammaTB.TabIndex = 4
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        Me.LabelX66.BackgroundStyle.Class = ""
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Location = New System.Drawing.Point(258, 36)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(21, 15)
        Me.LabelX66.TabIndex = 4
        Me.LabelX66.Text = "mm"
        '
        'LabelX62
        '
        Me.LabelX62.AutoSize = True
        Me.LabelX62.BackColor = System.Drawing.Color.White
        Me.LabelX62.BackgroundStyle.Class = ""
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX62.Location = New System.Drawing.Point(87, 67)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(7, 13)
        Me.LabelX62.TabIndex = 35
        Me.LabelX62.Text = "s"
        '
        'LabelX68
        '
        Me.LabelX68.AutoSize = True
        Me.LabelX68.BackgroundStyle.Class = ""
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Location = New System.Drawing.Point(258, 88)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(7, 15)
        Me.LabelX68.TabIndex = 4
        Me.LabelX68.Text = "°"
        '
        'LabelX60
        '
        Me.LabelX60.AutoSize = True
        Me.LabelX60.BackColor = System.Drawing.Color.White
        Me.LabelX60.BackgroundStyle.Class = ""
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX60.Location = New System.Drawing.Point(105, 39)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(5, 13)
        Me.LabelX60.TabIndex = 37
        Me.LabelX60.Text = "f"
        '
        'LabelX65
        '
        Me.LabelX65.AutoSize = True
        Me.LabelX65.BackgroundStyle.Class = ""
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Location = New System.Drawing.Point(258, 10)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(21, 15)
        Me.LabelX65.TabIndex = 4
        Me.LabelX65.Text = "mm"
        '
        'LabelX59
        '
        Me.LabelX59.AutoSize = True
        Me.LabelX59.BackColor = System.Drawing.Color.White
        Me.LabelX59.BackgroundStyle.Class = ""
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX59.Location = New System.Drawing.Point(113, 13)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(5, 13)
        Me.LabelX59.TabIndex = 38
        Me.LabelX59.Text = "f"
        '
        'LabelX58
        '
        Me.LabelX58.AutoSize = True
        Me.LabelX58.BackgroundStyle.Class = ""
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(8, 36)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(106, 15)
        Me.LabelX58.TabIndex = 28
        Me.LabelX58.Text = "Spessore rinforzo t   :"
        '
        'LabelX63
        '
        Me.LabelX63.AutoSize = True
        Me.LabelX63.BackgroundStyle.Class = ""
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(8, 88)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(64, 15)
        Me.LabelX63.TabIndex = 30
        Me.LabelX63.Text = "Angolo fibra:"
        '
        'nsTB
        '
        Me.nsTB.Border.Class = "TextBoxBorder"
        Me.nsTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nsTB.Location = New System.Drawing.Point(162, 61)
        Me.nsTB.Name = "nsTB"
        Me.nsTB.Size = New System.Drawing.Size(88, 20)
        Me.nsTB.TabIndex = 3
        '
        'LabelX57
        '
        Me.LabelX57.AutoSize = True
        Me.LabelX57.BackgroundStyle.Class = ""
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Location = New System.Drawing.Point(8, 10)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(114, 15)
        Me.LabelX57.TabIndex = 27
        Me.LabelX57.Text = "Larghezza rinforzo b   :"
        '
        'LabelX61
        '
        Me.LabelX61.AutoSize = True
        Me.LabelX61.BackgroundStyle.Class = ""
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Location = New System.Drawing.Point(8, 62)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(89, 15)
        Me.LabelX61.TabIndex = 29
        Me.LabelX61.Text = "Numero strati n   :"
        '
        'GroupPanel8
        '
        Me.GroupPanel8.AutoSize = True
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.bfCB)
        Me.GroupPanel8.Controls.Add(Me.tfTB)
        Me.GroupPanel8.Controls.Add(Me.gammaTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX66)
        Me.GroupPanel8.Controls.Add(Me.LabelX62)
        Me.GroupPanel8.Controls.Add(Me.LabelX68)
        Me.GroupPanel8.Controls.Add(Me.LabelX60)
        Me.GroupPanel8.Controls.Add(Me.LabelX65)
        Me.GroupPanel8.Controls.Add(Me.LabelX59)
        Me.GroupPanel8.Controls.Add(Me.LabelX58)
        Me.GroupPanel8.Controls.Add(Me.LabelX63)
        Me.GroupPanel8.Controls.Add(Me.nsTB)
        Me.GroupPanel8.Controls.Add(Me.LabelX57)
        Me.GroupPanel8.Controls.Add(Me.LabelX61)
        Me.GroupPanel8.Controls.Add(Me.bfTB)
        Me.GroupPanel8.DrawTitleBox = False
        Me.GroupPanel8.Location = New System.Drawing.Point(12, 228)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(300, 136)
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
        Me.GroupPanel8.TabIndex = 43
        Me.GroupPanel8.Text = "Caratteristiche geometriche"
        '
        'bfTB
        '
        Me.bfTB.Border.Class = "TextBoxBorder"
        Me.bfTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bfTB.Location = New System.Drawing.Point(162, 9)
        Me.bfTB.Name = "bfTB"
        Me.bfTB.Size = New System.Drawing.Size(88, 20)
        Me.bfTB.TabIndex = 1
        '
        'RinforzoNodo
        '
        Me.AcceptButton = Me.SaveRinfBT
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 407)
        Me.Controls.Add(Me.SaveRinfBT)
        Me.Controls.Add(Me.GroupPanel10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupPanel9)
        Me.Controls.Add(Me.GroupPanel8)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RinforzoNodo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selezione rinforzo"
        Me.TopMost = True
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX76 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ffkTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX73 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SaveRinfBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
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
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX70 As DevComponents.DotNetBar.LabelX
    Friend WithEvents epsfkTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bfCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents tfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents gammaTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX62 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX59 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents nsTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents bfTB As DevComponents.DotNetBar.Controls.TextBoxX
End Class
