<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_NI_Trave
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_NI_Trave))
        Me.BalloonTip2 = New DevComponents.DotNetBar.BalloonTip()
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
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.BT_Save = New DevComponents.DotNetBar.ButtonX()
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
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_CopiaDX = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_Sst2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_alpha2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_ASt2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_As12 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_As22 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TB_rc2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Copriferro2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Altezza2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Base2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'BalloonTip2
        '
        Me.BalloonTip2.DefaultBalloonWidth = 200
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
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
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
        Me.GroupPanel3.TabIndex = 1
        Me.GroupPanel3.Text = "Caratteristiche Geometriche"
        '
        'BalloonTip1
        '
        Me.BalloonTip1.DefaultBalloonWidth = 100
        '
        'BT_Save
        '
        Me.BT_Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Save.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Save.Location = New System.Drawing.Point(12, 287)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(463, 23)
        Me.BT_Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Save.TabIndex = 4
        Me.BT_Save.Text = "Salva modifiche"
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
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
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
        Me.GroupPanel6.TabIndex = 2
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
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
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
        Me.GroupPanel2.Text = "Caratteristiche trave a sinistra del nodo"
        '
        'CB_CopiaDX
        '
        Me.CB_CopiaDX.AutoSize = True
        '
        '
        '
        Me.CB_CopiaDX.BackgroundStyle.Class = ""
        Me.CB_CopiaDX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_CopiaDX.Checked = True
        Me.CB_CopiaDX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_CopiaDX.CheckValue = "Y"
        Me.CB_CopiaDX.Location = New System.Drawing.Point(116, 255)
        Me.CB_CopiaDX.Name = "CB_CopiaDX"
        Me.CB_CopiaDX.Size = New System.Drawing.Size(268, 15)
        Me.CB_CopiaDX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_CopiaDX.TabIndex = 2
        Me.CB_CopiaDX.Text = "Copia caratteristiche per la trave a destra del nodo"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GroupPanel4)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel5)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(495, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(463, 226)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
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
        Me.GroupPanel1.TabIndex = 3
        Me.GroupPanel1.Text = "Caratteristiche trave a destra del nodo"
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.TB_Sst2)
        Me.GroupPanel4.Controls.Add(Me.TB_alpha2)
        Me.GroupPanel4.Controls.Add(Me.TB_ASt2)
        Me.GroupPanel4.Controls.Add(Me.TB_As12)
        Me.GroupPanel4.Controls.Add(Me.TB_As22)
        Me.GroupPanel4.Controls.Add(Me.LabelX1)
        Me.GroupPanel4.Controls.Add(Me.LabelX2)
        Me.GroupPanel4.Controls.Add(Me.LabelX3)
        Me.GroupPanel4.Controls.Add(Me.LabelX4)
        Me.GroupPanel4.Controls.Add(Me.LabelX5)
        Me.GroupPanel4.Controls.Add(Me.LabelX6)
        Me.GroupPanel4.Controls.Add(Me.LabelX7)
        Me.GroupPanel4.Controls.Add(Me.LabelX8)
        Me.GroupPanel4.Controls.Add(Me.LabelX9)
        Me.GroupPanel4.Controls.Add(Me.LabelX10)
        Me.GroupPanel4.DrawTitleBox = False
        Me.GroupPanel4.Location = New System.Drawing.Point(210, 3)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(245, 197)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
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
        Me.GroupPanel4.TabIndex = 2
        Me.GroupPanel4.Text = "Acciaio di armatura"
        '
        'TB_Sst2
        '
        '
        '
        '
        Me.TB_Sst2.Border.Class = "TextBoxBorder"
        Me.TB_Sst2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Sst2.Location = New System.Drawing.Point(129, 145)
        Me.TB_Sst2.Name = "TB_Sst2"
        Me.TB_Sst2.Size = New System.Drawing.Size(69, 20)
        Me.TB_Sst2.TabIndex = 5
        '
        'TB_alpha2
        '
        '
        '
        '
        Me.TB_alpha2.Border.Class = "TextBoxBorder"
        Me.TB_alpha2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_alpha2.Location = New System.Drawing.Point(129, 112)
        Me.TB_alpha2.Name = "TB_alpha2"
        Me.TB_alpha2.Size = New System.Drawing.Size(69, 20)
        Me.TB_alpha2.TabIndex = 4
        '
        'TB_ASt2
        '
        '
        '
        '
        Me.TB_ASt2.Border.Class = "TextBoxBorder"
        Me.TB_ASt2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_ASt2.Location = New System.Drawing.Point(129, 77)
        Me.TB_ASt2.Name = "TB_ASt2"
        Me.TB_ASt2.Size = New System.Drawing.Size(69, 20)
        Me.TB_ASt2.TabIndex = 3
        '
        'TB_As12
        '
        '
        '
        '
        Me.TB_As12.Border.Class = "TextBoxBorder"
        Me.TB_As12.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_As12.Location = New System.Drawing.Point(129, 45)
        Me.TB_As12.Name = "TB_As12"
        Me.TB_As12.Size = New System.Drawing.Size(70, 20)
        Me.TB_As12.TabIndex = 2
        '
        'TB_As22
        '
        '
        '
        '
        Me.TB_As22.Border.Class = "TextBoxBorder"
        Me.TB_As22.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_As22.Location = New System.Drawing.Point(129, 15)
        Me.TB_As22.Name = "TB_As22"
        Me.TB_As22.Size = New System.Drawing.Size(70, 20)
        Me.TB_As22.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(9, 140)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(80, 27)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Passo armatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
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
        Me.LabelX2.Location = New System.Drawing.Point(9, 107)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(108, 27)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Inclinazione armatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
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
        Me.LabelX3.Location = New System.Drawing.Point(9, 73)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(73, 27)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trasversale:"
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
        Me.LabelX4.Location = New System.Drawing.Point(9, 42)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(73, 27)
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inferiore:"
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
        Me.LabelX5.Location = New System.Drawing.Point(204, 113)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(7, 15)
        Me.LabelX5.TabIndex = 4
        Me.LabelX5.Text = "°"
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
        Me.LabelX6.Location = New System.Drawing.Point(204, 146)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(17, 15)
        Me.LabelX6.TabIndex = 4
        Me.LabelX6.Text = "cm"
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
        Me.LabelX7.Location = New System.Drawing.Point(205, 79)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(24, 15)
        Me.LabelX7.TabIndex = 4
        Me.LabelX7.Text = "mm²"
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
        Me.LabelX8.Location = New System.Drawing.Point(205, 45)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(24, 15)
        Me.LabelX8.TabIndex = 4
        Me.LabelX8.Text = "mm²"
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
        Me.LabelX9.Location = New System.Drawing.Point(205, 16)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(24, 15)
        Me.LabelX9.TabIndex = 4
        Me.LabelX9.Text = "mm²"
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
        Me.LabelX10.Location = New System.Drawing.Point(9, 10)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(73, 27)
        Me.LabelX10.TabIndex = 2
        Me.LabelX10.Text = "Area armatura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "superiore:"
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.TB_rc2)
        Me.GroupPanel5.Controls.Add(Me.LabelX11)
        Me.GroupPanel5.Controls.Add(Me.LabelX12)
        Me.GroupPanel5.Controls.Add(Me.TB_Copriferro2)
        Me.GroupPanel5.Controls.Add(Me.TB_Altezza2)
        Me.GroupPanel5.Controls.Add(Me.LabelX13)
        Me.GroupPanel5.Controls.Add(Me.LabelX14)
        Me.GroupPanel5.Controls.Add(Me.LabelX19)
        Me.GroupPanel5.Controls.Add(Me.LabelX22)
        Me.GroupPanel5.Controls.Add(Me.LabelX23)
        Me.GroupPanel5.Controls.Add(Me.LabelX24)
        Me.GroupPanel5.Controls.Add(Me.TB_Base2)
        Me.GroupPanel5.DrawTitleBox = False
        Me.GroupPanel5.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(201, 197)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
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
        Me.GroupPanel5.TabIndex = 1
        Me.GroupPanel5.Text = "Caratteristiche Geometriche"
        '
        'TB_rc2
        '
        '
        '
        '
        Me.TB_rc2.Border.Class = "TextBoxBorder"
        Me.TB_rc2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_rc2.Location = New System.Drawing.Point(95, 113)
        Me.TB_rc2.Name = "TB_rc2"
        Me.TB_rc2.Size = New System.Drawing.Size(60, 20)
        Me.TB_rc2.TabIndex = 4
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(14, 101)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(49, 40)
        Me.LabelX11.TabIndex = 4
        Me.LabelX11.Text = "Raggio di" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "curvatura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "spigoli:"
        '
        'LabelX12
        '
        Me.LabelX12.AutoSize = True
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(161, 114)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(17, 15)
        Me.LabelX12.TabIndex = 5
        Me.LabelX12.Text = "cm"
        '
        'TB_Copriferro2
        '
        '
        '
        '
        Me.TB_Copriferro2.Border.Class = "TextBoxBorder"
        Me.TB_Copriferro2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Copriferro2.Location = New System.Drawing.Point(95, 77)
        Me.TB_Copriferro2.Name = "TB_Copriferro2"
        Me.TB_Copriferro2.Size = New System.Drawing.Size(60, 20)
        Me.TB_Copriferro2.TabIndex = 3
        '
        'TB_Altezza2
        '
        '
        '
        '
        Me.TB_Altezza2.Border.Class = "TextBoxBorder"
        Me.TB_Altezza2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Altezza2.Location = New System.Drawing.Point(95, 51)
        Me.TB_Altezza2.Name = "TB_Altezza2"
        Me.TB_Altezza2.Size = New System.Drawing.Size(60, 20)
        Me.TB_Altezza2.TabIndex = 2
        '
        'LabelX13
        '
        Me.LabelX13.AutoSize = True
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(14, 25)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(31, 15)
        Me.LabelX13.TabIndex = 0
        Me.LabelX13.Text = "Base:"
        '
        'LabelX14
        '
        Me.LabelX14.AutoSize = True
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(14, 77)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(55, 15)
        Me.LabelX14.TabIndex = 0
        Me.LabelX14.Text = "Copriferro:"
        '
        'LabelX19
        '
        Me.LabelX19.AutoSize = True
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(14, 51)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(42, 15)
        Me.LabelX19.TabIndex = 0
        Me.LabelX19.Text = "Altezza:"
        '
        'LabelX22
        '
        Me.LabelX22.AutoSize = True
        '
        '
        '
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(161, 26)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(17, 15)
        Me.LabelX22.TabIndex = 0
        Me.LabelX22.Text = "cm"
        '
        'LabelX23
        '
        Me.LabelX23.AutoSize = True
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(161, 78)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(17, 15)
        Me.LabelX23.TabIndex = 0
        Me.LabelX23.Text = "cm"
        '
        'LabelX24
        '
        Me.LabelX24.AutoSize = True
        '
        '
        '
        Me.LabelX24.BackgroundStyle.Class = ""
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(161, 52)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(17, 15)
        Me.LabelX24.TabIndex = 0
        Me.LabelX24.Text = "cm"
        '
        'TB_Base2
        '
        '
        '
        '
        Me.TB_Base2.Border.Class = "TextBoxBorder"
        Me.TB_Base2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Base2.Location = New System.Drawing.Point(95, 25)
        Me.TB_Base2.Name = "TB_Base2"
        Me.TB_Base2.Size = New System.Drawing.Size(60, 20)
        Me.TB_Base2.TabIndex = 1
        '
        'FRM_NI_Trave
        '
        Me.AcceptButton = Me.BT_Save
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 322)
        Me.Controls.Add(Me.CB_CopiaDX)
        Me.Controls.Add(Me.BT_Save)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_NI_Trave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caratteristiche travi"
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BalloonTip2 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents TB_rc As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Copriferro As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Altezza As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Base As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BT_Save As DevComponents.DotNetBar.ButtonX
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
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CB_CopiaDX As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TB_Sst2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_alpha2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_ASt2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_As12 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_As22 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TB_rc2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Copriferro2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Altezza2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Base2 As DevComponents.DotNetBar.Controls.TextBoxX
End Class
