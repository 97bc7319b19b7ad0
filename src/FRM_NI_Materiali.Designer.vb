<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_NI_Materiali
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_NI_Materiali))
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.TB_fcd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_fym = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Es = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Ecm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_fctm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_fcm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.TB_fyd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.BN_SaveEdit = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX43
        '
        Me.LabelX43.AutoSize = True
        '
        '
        '
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(156, 19)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(25, 15)
        Me.LabelX43.TabIndex = 17
        Me.LabelX43.Text = "MPa"
        '
        'LabelX37
        '
        Me.LabelX37.AutoSize = True
        '
        '
        '
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(153, 84)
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
        Me.LabelX36.Location = New System.Drawing.Point(153, 58)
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
        Me.LabelX35.Location = New System.Drawing.Point(153, 32)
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
        Me.LabelX50.Location = New System.Drawing.Point(27, 61)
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
        Me.LabelX48.Location = New System.Drawing.Point(22, 87)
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
        Me.LabelX45.Location = New System.Drawing.Point(19, 36)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(18, 13)
        Me.LabelX45.TabIndex = 4
        Me.LabelX45.Text = "ctm"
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
        Me.LabelX40.Location = New System.Drawing.Point(22, 11)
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
        Me.LabelX34.Location = New System.Drawing.Point(153, 6)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(25, 15)
        Me.LabelX34.TabIndex = 4
        Me.LabelX34.Text = "MPa"
        '
        'TB_fcd
        '
        '
        '
        '
        Me.TB_fcd.Border.Class = "TextBoxBorder"
        Me.TB_fcd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_fcd.Enabled = False
        Me.TB_fcd.Location = New System.Drawing.Point(47, 83)
        Me.TB_fcd.Name = "TB_fcd"
        Me.TB_fcd.Size = New System.Drawing.Size(100, 20)
        Me.TB_fcd.TabIndex = 4
        Me.TB_fcd.TabStop = False
        '
        'TB_fym
        '
        '
        '
        '
        Me.TB_fym.Border.Class = "TextBoxBorder"
        Me.TB_fym.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_fym.Location = New System.Drawing.Point(50, 18)
        Me.TB_fym.Name = "TB_fym"
        Me.TB_fym.Size = New System.Drawing.Size(100, 20)
        Me.TB_fym.TabIndex = 1
        '
        'TB_Es
        '
        '
        '
        '
        Me.TB_Es.Border.Class = "TextBoxBorder"
        Me.TB_Es.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Es.Location = New System.Drawing.Point(50, 44)
        Me.TB_Es.Name = "TB_Es"
        Me.TB_Es.Size = New System.Drawing.Size(100, 20)
        Me.TB_Es.TabIndex = 2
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
        Me.LabelX52.Location = New System.Drawing.Point(17, 18)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(23, 15)
        Me.LabelX52.TabIndex = 11
        Me.LabelX52.Text = "f     :"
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
        Me.LabelX44.Location = New System.Drawing.Point(17, 71)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(23, 15)
        Me.LabelX44.TabIndex = 10
        Me.LabelX44.Text = "f     :"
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
        Me.LabelX2.Location = New System.Drawing.Point(17, 45)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(22, 15)
        Me.LabelX2.TabIndex = 9
        Me.LabelX2.Text = "E   :"
        '
        'TB_Ecm
        '
        '
        '
        '
        Me.TB_Ecm.Border.Class = "TextBoxBorder"
        Me.TB_Ecm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Ecm.Enabled = False
        Me.TB_Ecm.Location = New System.Drawing.Point(47, 57)
        Me.TB_Ecm.Name = "TB_Ecm"
        Me.TB_Ecm.Size = New System.Drawing.Size(100, 20)
        Me.TB_Ecm.TabIndex = 3
        Me.TB_Ecm.TabStop = False
        '
        'TB_fctm
        '
        '
        '
        '
        Me.TB_fctm.Border.Class = "TextBoxBorder"
        Me.TB_fctm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_fctm.Enabled = False
        Me.TB_fctm.Location = New System.Drawing.Point(47, 31)
        Me.TB_fctm.Name = "TB_fctm"
        Me.TB_fctm.Size = New System.Drawing.Size(100, 20)
        Me.TB_fctm.TabIndex = 2
        Me.TB_fctm.TabStop = False
        '
        'TB_fcm
        '
        '
        '
        '
        Me.TB_fcm.Border.Class = "TextBoxBorder"
        Me.TB_fcm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_fcm.Location = New System.Drawing.Point(47, 5)
        Me.TB_fcm.Name = "TB_fcm"
        Me.TB_fcm.Size = New System.Drawing.Size(100, 20)
        Me.TB_fcm.TabIndex = 1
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
        Me.LabelX79.Location = New System.Drawing.Point(18, 84)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(23, 15)
        Me.LabelX79.TabIndex = 2
        Me.LabelX79.Text = "f     :"
        '
        'TB_fyd
        '
        '
        '
        '
        Me.TB_fyd.Border.Class = "TextBoxBorder"
        Me.TB_fyd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_fyd.Enabled = False
        Me.TB_fyd.Location = New System.Drawing.Point(50, 70)
        Me.TB_fyd.Name = "TB_fyd"
        Me.TB_fyd.Size = New System.Drawing.Size(100, 20)
        Me.TB_fyd.TabIndex = 20
        Me.TB_fyd.TabStop = False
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
        Me.LabelX33.Location = New System.Drawing.Point(18, 6)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(23, 15)
        Me.LabelX33.TabIndex = 2
        Me.LabelX33.Text = "f     :"
        '
        'BN_SaveEdit
        '
        Me.BN_SaveEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BN_SaveEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BN_SaveEdit.Location = New System.Drawing.Point(12, 154)
        Me.BN_SaveEdit.Name = "BN_SaveEdit"
        Me.BN_SaveEdit.Size = New System.Drawing.Size(408, 23)
        Me.BN_SaveEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BN_SaveEdit.TabIndex = 6
        Me.BN_SaveEdit.Text = "Salva modifiche"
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
        Me.LabelX38.Location = New System.Drawing.Point(18, 58)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(22, 15)
        Me.LabelX38.TabIndex = 2
        Me.LabelX38.Text = "E   :"
        '
        'LabelX47
        '
        Me.LabelX47.AutoSize = True
        '
        '
        '
        Me.LabelX47.BackgroundStyle.Class = ""
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(157, 71)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(25, 15)
        Me.LabelX47.TabIndex = 12
        Me.LabelX47.Text = "MPa"
        '
        'LabelX46
        '
        Me.LabelX46.AutoSize = True
        '
        '
        '
        Me.LabelX46.BackgroundStyle.Class = ""
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Location = New System.Drawing.Point(157, 45)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(25, 15)
        Me.LabelX46.TabIndex = 13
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
        Me.LabelX41.Location = New System.Drawing.Point(26, 48)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(7, 13)
        Me.LabelX41.TabIndex = 14
        Me.LabelX41.Text = "s"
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
        Me.LabelX51.Location = New System.Drawing.Point(22, 75)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(12, 13)
        Me.LabelX51.TabIndex = 15
        Me.LabelX51.Text = "yd"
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
        Me.LabelX39.Location = New System.Drawing.Point(15, 32)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(26, 15)
        Me.LabelX39.TabIndex = 2
        Me.LabelX39.Text = "f      :"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LabelX49)
        Me.GroupPanel1.Controls.Add(Me.LabelX47)
        Me.GroupPanel1.Controls.Add(Me.TB_fym)
        Me.GroupPanel1.Controls.Add(Me.LabelX46)
        Me.GroupPanel1.Controls.Add(Me.TB_Es)
        Me.GroupPanel1.Controls.Add(Me.LabelX41)
        Me.GroupPanel1.Controls.Add(Me.LabelX52)
        Me.GroupPanel1.Controls.Add(Me.LabelX51)
        Me.GroupPanel1.Controls.Add(Me.LabelX44)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX43)
        Me.GroupPanel1.Controls.Add(Me.TB_fyd)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(219, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(201, 136)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        Me.GroupPanel1.TabIndex = 5
        Me.GroupPanel1.Text = "Acciaio d'armatura"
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
        Me.LabelX49.Location = New System.Drawing.Point(21, 23)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(15, 13)
        Me.LabelX49.TabIndex = 16
        Me.LabelX49.Text = "ym"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.LabelX37)
        Me.GroupPanel2.Controls.Add(Me.LabelX36)
        Me.GroupPanel2.Controls.Add(Me.LabelX35)
        Me.GroupPanel2.Controls.Add(Me.LabelX50)
        Me.GroupPanel2.Controls.Add(Me.LabelX48)
        Me.GroupPanel2.Controls.Add(Me.LabelX45)
        Me.GroupPanel2.Controls.Add(Me.LabelX40)
        Me.GroupPanel2.Controls.Add(Me.LabelX34)
        Me.GroupPanel2.Controls.Add(Me.TB_fcd)
        Me.GroupPanel2.Controls.Add(Me.TB_Ecm)
        Me.GroupPanel2.Controls.Add(Me.TB_fctm)
        Me.GroupPanel2.Controls.Add(Me.TB_fcm)
        Me.GroupPanel2.Controls.Add(Me.LabelX79)
        Me.GroupPanel2.Controls.Add(Me.LabelX33)
        Me.GroupPanel2.Controls.Add(Me.LabelX38)
        Me.GroupPanel2.Controls.Add(Me.LabelX39)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(201, 136)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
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
        Me.GroupPanel2.TabIndex = 4
        Me.GroupPanel2.Text = "Calcestruzzo"
        '
        'FRM_NI_Materiali
        '
        Me.AcceptButton = Me.BN_SaveEdit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 187)
        Me.Controls.Add(Me.BN_SaveEdit)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_NI_Materiali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caratteristiche dei materiali"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_fcd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_fym As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Es As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Ecm As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_fctm As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_fcm As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_fyd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BN_SaveEdit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
End Class
