<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_NE_Trave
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_NE_Trave))
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_Sst = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_alpha = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Ast = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_As1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_As2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.BT_Save = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_rc = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Copriferro = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Altezza = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Base = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.BalloonTip2 = New DevComponents.DotNetBar.BalloonTip()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel6
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.TB_Sst)
        Me.GroupPanel6.Controls.Add(Me.TB_alpha)
        Me.GroupPanel6.Controls.Add(Me.TB_Ast)
        Me.GroupPanel6.Controls.Add(Me.TB_As1)
        Me.GroupPanel6.Controls.Add(Me.TB_As2)
        Me.GroupPanel6.Controls.Add(Me.LabelX73)
        Me.GroupPanel6.Controls.Add(Me.LabelX71)
        Me.GroupPanel6.Controls.Add(Me.LabelX60)
        Me.GroupPanel6.Controls.Add(Me.LabelX29)
        Me.GroupPanel6.Controls.Add(Me.LabelX72)
        Me.GroupPanel6.Controls.Add(Me.LabelX75)
        Me.GroupPanel6.Controls.Add(Me.LabelX63)
        Me.GroupPanel6.Controls.Add(Me.LabelX30)
        Me.GroupPanel6.Controls.Add(Me.LabelX31)
        Me.GroupPanel6.Controls.Add(Me.LabelX42)
        Me.GroupPanel6.DrawTitleBox = False
        Me.GroupPanel6.Location = New System.Drawing.Point(210, 3)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(245, 197)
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
        'TB_Sst
        '
        '
        '
        '
        Me.TB_Sst.Border.Class = "TextBoxBorder"
        Me.TB_Sst.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Sst.Location = New System.Drawing.Point(129, 145)
        Me.TB_Sst.Name = "TB_Sst"
        Me.TB_Sst.Size = New System.Drawing.Size(69, 20)
        Me.TB_Sst.TabIndex = 5
        '
        'TB_alpha
        '
        '
        '
        '
        Me.TB_alpha.Border.Class = "TextBoxBorder"
        Me.TB_alpha.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_alpha.Location = New System.Drawing.Point(129, 112)
        Me.TB_alpha.Name = "TB_alpha"
        Me.TB_alpha.Size = New System.Drawing.Size(69, 20)
        Me.TB_alpha.TabIndex = 4
        '
        'TB_Ast
        '
        '
        '
        '
        Me.TB_Ast.Border.Class = "TextBoxBorder"
        Me.TB_Ast.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Ast.Location = New System.Drawing.Point(129, 77)
        Me.TB_Ast.Name = "TB_Ast"
        Me.TB_Ast.Size = New System.Drawing.Size(69, 20)
        Me.TB_Ast.TabIndex = 3
        '
        'TB_As1
        '
        '
        '
        '
        Me.TB_As1.Border.Class = "TextBoxBorder"
        Me.TB_As1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_As1.Location = New System.Drawing.Point(129, 45)
        Me.TB_As1.Name = "TB_As1"
        Me.TB_As1.Size = New System.Drawing.Size(70, 20)
        Me.TB_As1.TabIndex = 2
        '
        'TB_As2
        '
        '
        '
        '
        Me.TB_As2.Border.Class = "TextBoxBorder"
        Me.TB_As2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_As2.Location = New System.Drawing.Point(129, 15)
        Me.TB_As2.Name = "TB_As2"
        Me.TB_As2.Size = New System.Drawing.Size(70, 20)
        Me.TB_As2.TabIndex = 1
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
        'LabelX29
        '
        Me.LabelX29.AutoSize = True
        Me.LabelX29.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX29.BackgroundStyle.Class = ""
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Location = New System.Drawing.Point(9, 42)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(73, 27)
        Me.LabelX29.TabIndex = 2
        Me.LabelX29.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inferiore:"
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
        'LabelX30
        '
        Me.LabelX30.AutoSize = True
        Me.LabelX30.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX30.BackgroundStyle.Class = ""
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(205, 45)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(24, 15)
        Me.LabelX30.TabIndex = 4
        Me.LabelX30.Text = "mm²"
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
        Me.LabelX31.Location = New System.Drawing.Point(205, 16)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(24, 15)
        Me.LabelX31.TabIndex = 4
        Me.LabelX31.Text = "mm²"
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
        Me.LabelX42.Location = New System.Drawing.Point(9, 10)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(73, 27)
        Me.LabelX42.TabIndex = 2
        Me.LabelX42.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "superiore:"
        '
        'BT_Save
        '
        Me.BT_Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Save.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Save.Location = New System.Drawing.Point(12, 244)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(463, 23)
        Me.BT_Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Save.TabIndex = 5
        Me.BT_Save.Text = "Salva modifiche"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.TB_rc)
        Me.GroupPanel3.Controls.Add(Me.LabelX17)
        Me.GroupPanel3.Controls.Add(Me.LabelX18)
        Me.GroupPanel3.Controls.Add(Me.TB_Copriferro)
        Me.GroupPanel3.Controls.Add(Me.TB_Altezza)
        Me.GroupPanel3.Controls.Add(Me.LabelX28)
        Me.GroupPanel3.Controls.Add(Me.LabelX15)
        Me.GroupPanel3.Controls.Add(Me.LabelX27)
        Me.GroupPanel3.Controls.Add(Me.LabelX21)
        Me.GroupPanel3.Controls.Add(Me.LabelX16)
        Me.GroupPanel3.Controls.Add(Me.LabelX20)
        Me.GroupPanel3.Controls.Add(Me.TB_Base)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(201, 197)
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
        Me.GroupPanel3.Text = "Caratteristiche Geometriche"
        '
        'TB_rc
        '
        '
        '
        '
        Me.TB_rc.Border.Class = "TextBoxBorder"
        Me.TB_rc.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_rc.Location = New System.Drawing.Point(95, 113)
        Me.TB_rc.Name = "TB_rc"
        Me.TB_rc.Size = New System.Drawing.Size(60, 20)
        Me.TB_rc.TabIndex = 4
        '
        'LabelX17
        '
        Me.LabelX17.AutoSize = True
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(14, 101)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(49, 40)
        Me.LabelX17.TabIndex = 4
        Me.LabelX17.Text = "Raggio di" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "curvatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "spigoli:"
        '
        'LabelX18
        '
        Me.LabelX18.AutoSize = True
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(161, 114)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(17, 15)
        Me.LabelX18.TabIndex = 5
        Me.LabelX18.Text = "cm"
        '
        'TB_Copriferro
        '
        '
        '
        '
        Me.TB_Copriferro.Border.Class = "TextBoxBorder"
        Me.TB_Copriferro.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Copriferro.Location = New System.Drawing.Point(95, 77)
        Me.TB_Copriferro.Name = "TB_Copriferro"
        Me.TB_Copriferro.Size = New System.Drawing.Size(60, 20)
        Me.TB_Copriferro.TabIndex = 3
        '
        'TB_Altezza
        '
        '
        '
        '
        Me.TB_Altezza.Border.Class = "TextBoxBorder"
        Me.TB_Altezza.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Altezza.Location = New System.Drawing.Point(95, 51)
        Me.TB_Altezza.Name = "TB_Altezza"
        Me.TB_Altezza.Size = New System.Drawing.Size(60, 20)
        Me.TB_Altezza.TabIndex = 2
        '
        'LabelX28
        '
        Me.LabelX28.AutoSize = True
        '
        '
        '
        Me.LabelX28.BackgroundStyle.Class = ""
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(14, 25)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(31, 15)
        Me.LabelX28.TabIndex = 0
        Me.LabelX28.Text = "Base:"
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(14, 77)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(55, 15)
        Me.LabelX15.TabIndex = 0
        Me.LabelX15.Text = "Copriferro:"
        '
        'LabelX27
        '
        Me.LabelX27.AutoSize = True
        '
        '
        '
        Me.LabelX27.BackgroundStyle.Class = ""
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(14, 51)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(42, 15)
        Me.LabelX27.TabIndex = 0
        Me.LabelX27.Text = "Altezza:"
        '
        'LabelX21
        '
        Me.LabelX21.AutoSize = True
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(161, 26)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(17, 15)
        Me.LabelX21.TabIndex = 0
        Me.LabelX21.Text = "cm"
        '
        'LabelX16
        '
        Me.LabelX16.AutoSize = True
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(161, 78)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(17, 15)
        Me.LabelX16.TabIndex = 0
        Me.LabelX16.Text = "cm"
        '
        'LabelX20
        '
        Me.LabelX20.AutoSize = True
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(161, 52)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(17, 15)
        Me.LabelX20.TabIndex = 0
        Me.LabelX20.Text = "cm"
        '
        'TB_Base
        '
        '
        '
        '
        Me.TB_Base.Border.Class = "TextBoxBorder"
        Me.TB_Base.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Base.Location = New System.Drawing.Point(95, 25)
        Me.TB_Base.Name = "TB_Base"
        Me.TB_Base.Size = New System.Drawing.Size(60, 20)
        Me.TB_Base.TabIndex = 1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel2.Controls.Add(Me.GroupPanel3)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(463, 226)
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
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Text = "Caratteristiche trave"
        '
        'BalloonTip1
        '
        Me.BalloonTip1.DefaultBalloonWidth = 100
        '
        'BalloonTip2
        '
        Me.BalloonTip2.DefaultBalloonWidth = 200
        '
        'FRM_NE_Trave
        '
        Me.AcceptButton = Me.BT_Save
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 279)
        Me.Controls.Add(Me.BT_Save)
        Me.Controls.Add(Me.GroupPanel2)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_NE_Trave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caratteristiche trave"
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TB_Sst As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_alpha As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Ast As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_As1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_As2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX73 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BT_Save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TB_Altezza As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Base As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TB_Copriferro As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_rc As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonTip2 As DevComponents.DotNetBar.BalloonTip
End Class
