<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_NE_Tamponatura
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_NE_Tamponatura))
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.EMurTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fcMurTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tauTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IncPannTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SPannTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HPannTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LPannTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.fmInfo = New DevComponents.DotNetBar.LabelX()
        Me.tau0Info = New DevComponents.DotNetBar.LabelX()
        Me.SPannInfo = New DevComponents.DotNetBar.LabelX()
        Me.HPannInfo = New DevComponents.DotNetBar.LabelX()
        Me.LPannInfo = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.BT_Save = New DevComponents.DotNetBar.ButtonX()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.BalloonTip2 = New DevComponents.DotNetBar.BalloonTip()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.EMurTB)
        Me.GroupPanel1.Controls.Add(Me.fcMurTB)
        Me.GroupPanel1.Controls.Add(Me.tauTB)
        Me.GroupPanel1.Controls.Add(Me.IncPannTB)
        Me.GroupPanel1.Controls.Add(Me.SPannTB)
        Me.GroupPanel1.Controls.Add(Me.HPannTB)
        Me.GroupPanel1.Controls.Add(Me.LPannTB)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        Me.GroupPanel1.Controls.Add(Me.LabelX12)
        Me.GroupPanel1.Controls.Add(Me.LabelX11)
        Me.GroupPanel1.Controls.Add(Me.LabelX10)
        Me.GroupPanel1.Controls.Add(Me.LabelX14)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX9)
        Me.GroupPanel1.Controls.Add(Me.LabelX25)
        Me.GroupPanel1.Controls.Add(Me.LabelX22)
        Me.GroupPanel1.Controls.Add(Me.LabelX24)
        Me.GroupPanel1.Controls.Add(Me.LabelX19)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.LabelX13)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.fmInfo)
        Me.GroupPanel1.Controls.Add(Me.tau0Info)
        Me.GroupPanel1.Controls.Add(Me.SPannInfo)
        Me.GroupPanel1.Controls.Add(Me.HPannInfo)
        Me.GroupPanel1.Controls.Add(Me.LPannInfo)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX7)
        Me.GroupPanel1.Controls.Add(Me.LabelX8)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(280, 244)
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
        Me.GroupPanel1.Text = "Caratteristiche tamponatura"
        '
        'EMurTB
        '
        '
        '
        '
        Me.EMurTB.Border.Class = "TextBoxBorder"
        Me.EMurTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EMurTB.Location = New System.Drawing.Point(172, 188)
        Me.EMurTB.Name = "EMurTB"
        Me.EMurTB.Size = New System.Drawing.Size(60, 20)
        Me.EMurTB.TabIndex = 7
        '
        'fcMurTB
        '
        '
        '
        '
        Me.fcMurTB.Border.Class = "TextBoxBorder"
        Me.fcMurTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fcMurTB.Location = New System.Drawing.Point(172, 155)
        Me.fcMurTB.Name = "fcMurTB"
        Me.fcMurTB.Size = New System.Drawing.Size(60, 20)
        Me.fcMurTB.TabIndex = 6
        '
        'tauTB
        '
        '
        '
        '
        Me.tauTB.Border.Class = "TextBoxBorder"
        Me.tauTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tauTB.Location = New System.Drawing.Point(172, 122)
        Me.tauTB.Name = "tauTB"
        Me.tauTB.Size = New System.Drawing.Size(60, 20)
        Me.tauTB.TabIndex = 5
        '
        'IncPannTB
        '
        '
        '
        '
        Me.IncPannTB.Border.Class = "TextBoxBorder"
        Me.IncPannTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IncPannTB.Enabled = False
        Me.IncPannTB.Location = New System.Drawing.Point(172, 93)
        Me.IncPannTB.Name = "IncPannTB"
        Me.IncPannTB.Size = New System.Drawing.Size(60, 20)
        Me.IncPannTB.TabIndex = 4
        '
        'SPannTB
        '
        '
        '
        '
        Me.SPannTB.Border.Class = "TextBoxBorder"
        Me.SPannTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SPannTB.Location = New System.Drawing.Point(172, 67)
        Me.SPannTB.Name = "SPannTB"
        Me.SPannTB.Size = New System.Drawing.Size(60, 20)
        Me.SPannTB.TabIndex = 3
        '
        'HPannTB
        '
        '
        '
        '
        Me.HPannTB.Border.Class = "TextBoxBorder"
        Me.HPannTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HPannTB.Location = New System.Drawing.Point(172, 41)
        Me.HPannTB.Name = "HPannTB"
        Me.HPannTB.Size = New System.Drawing.Size(60, 20)
        Me.HPannTB.TabIndex = 2
        '
        'LPannTB
        '
        '
        '
        '
        Me.LPannTB.Border.Class = "TextBoxBorder"
        Me.LPannTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LPannTB.Location = New System.Drawing.Point(172, 15)
        Me.LPannTB.Name = "LPannTB"
        Me.LPannTB.Size = New System.Drawing.Size(60, 20)
        Me.LPannTB.TabIndex = 1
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
        Me.LabelX6.Location = New System.Drawing.Point(238, 94)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(7, 15)
        Me.LabelX6.TabIndex = 0
        Me.LabelX6.Text = "°"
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
        Me.LabelX12.Location = New System.Drawing.Point(238, 189)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(25, 15)
        Me.LabelX12.TabIndex = 0
        Me.LabelX12.Text = "MPa"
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
        Me.LabelX11.Location = New System.Drawing.Point(238, 156)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(25, 15)
        Me.LabelX11.TabIndex = 0
        Me.LabelX11.Text = "MPa"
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
        Me.LabelX10.Location = New System.Drawing.Point(238, 123)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(25, 15)
        Me.LabelX10.TabIndex = 0
        Me.LabelX10.Text = "MPa"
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
        Me.LabelX14.Location = New System.Drawing.Point(238, 68)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(17, 15)
        Me.LabelX14.TabIndex = 0
        Me.LabelX14.Text = "cm"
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
        Me.LabelX4.Location = New System.Drawing.Point(238, 42)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(17, 15)
        Me.LabelX4.TabIndex = 0
        Me.LabelX4.Text = "cm"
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
        Me.LabelX2.Location = New System.Drawing.Point(238, 16)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(17, 15)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "cm"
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
        Me.LabelX9.Location = New System.Drawing.Point(14, 189)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(117, 15)
        Me.LabelX9.TabIndex = 0
        Me.LabelX9.Text = "Modulo di elasticità (E):"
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
        Me.LabelX25.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.Location = New System.Drawing.Point(100, 166)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(10, 12)
        Me.LabelX25.TabIndex = 0
        Me.LabelX25.Text = "m"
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
        Me.LabelX22.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.Location = New System.Drawing.Point(99, 133)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(7, 12)
        Me.LabelX22.TabIndex = 0
        Me.LabelX22.Text = "0"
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
        Me.LabelX24.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.Location = New System.Drawing.Point(90, 162)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(28, 15)
        Me.LabelX24.TabIndex = 0
        Me.LabelX24.Text = "(f    ):"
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
        Me.LabelX19.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.LabelX19.Location = New System.Drawing.Point(88, 129)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(23, 16)
        Me.LabelX19.TabIndex = 0
        Me.LabelX19.Text = "(t   )"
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
        Me.LabelX5.Location = New System.Drawing.Point(14, 94)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(108, 15)
        Me.LabelX5.TabIndex = 0
        Me.LabelX5.Text = "Inclinazione pannello:"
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
        Me.LabelX13.Location = New System.Drawing.Point(14, 68)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(110, 15)
        Me.LabelX13.TabIndex = 0
        Me.LabelX13.Text = "Spessore pannello (t):"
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
        Me.LabelX3.Location = New System.Drawing.Point(14, 42)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(103, 15)
        Me.LabelX3.TabIndex = 0
        Me.LabelX3.Text = "Altezza pannello (h):"
        '
        'fmInfo
        '
        Me.fmInfo.AutoSize = True
        Me.fmInfo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.fmInfo.BackgroundStyle.Class = ""
        Me.fmInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fmInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fmInfo.Location = New System.Drawing.Point(127, 163)
        Me.fmInfo.Name = "fmInfo"
        Me.fmInfo.Size = New System.Drawing.Size(9, 15)
        Me.fmInfo.TabIndex = 0
        Me.fmInfo.Text = "?"
        '
        'tau0Info
        '
        Me.tau0Info.AutoSize = True
        Me.tau0Info.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tau0Info.BackgroundStyle.Class = ""
        Me.tau0Info.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tau0Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tau0Info.Location = New System.Drawing.Point(127, 130)
        Me.tau0Info.Name = "tau0Info"
        Me.tau0Info.Size = New System.Drawing.Size(9, 15)
        Me.tau0Info.TabIndex = 0
        Me.tau0Info.Text = "?"
        '
        'SPannInfo
        '
        Me.SPannInfo.AutoSize = True
        Me.SPannInfo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SPannInfo.BackgroundStyle.Class = ""
        Me.SPannInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SPannInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPannInfo.Location = New System.Drawing.Point(135, 67)
        Me.SPannInfo.Name = "SPannInfo"
        Me.SPannInfo.Size = New System.Drawing.Size(9, 15)
        Me.SPannInfo.TabIndex = 0
        Me.SPannInfo.Text = "?"
        '
        'HPannInfo
        '
        Me.HPannInfo.AutoSize = True
        Me.HPannInfo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.HPannInfo.BackgroundStyle.Class = ""
        Me.HPannInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HPannInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPannInfo.Location = New System.Drawing.Point(135, 42)
        Me.HPannInfo.Name = "HPannInfo"
        Me.HPannInfo.Size = New System.Drawing.Size(9, 15)
        Me.HPannInfo.TabIndex = 0
        Me.HPannInfo.Text = "?"
        '
        'LPannInfo
        '
        Me.LPannInfo.AutoSize = True
        Me.LPannInfo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LPannInfo.BackgroundStyle.Class = ""
        Me.LPannInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LPannInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPannInfo.Location = New System.Drawing.Point(135, 16)
        Me.LPannInfo.Name = "LPannInfo"
        Me.LPannInfo.Size = New System.Drawing.Size(9, 15)
        Me.LPannInfo.TabIndex = 0
        Me.LPannInfo.Text = "?"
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
        Me.LabelX1.Location = New System.Drawing.Point(14, 16)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(117, 15)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Lunghezza pannello (l):"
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
        Me.LabelX7.Location = New System.Drawing.Point(14, 117)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(129, 27)
        Me.LabelX7.TabIndex = 0
        Me.LabelX7.Text = "Resistenza caratt. a taglio " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "della muratura          :"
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
        Me.LabelX8.Location = New System.Drawing.Point(14, 150)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(139, 27)
        Me.LabelX8.TabIndex = 0
        Me.LabelX8.Text = "Res. caratt. a compressione " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "della muratura"
        '
        'BT_Save
        '
        Me.BT_Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Save.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_Save.Location = New System.Drawing.Point(12, 313)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(280, 23)
        Me.BT_Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Save.TabIndex = 5
        Me.BT_Save.Text = "Salva modifiche"
        '
        'BalloonTip1
        '
        Me.BalloonTip1.DefaultBalloonWidth = 100
        '
        'BalloonTip2
        '
        Me.BalloonTip2.DefaultBalloonWidth = 200
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(23, 266)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(264, 40)
        Me.LabelX15.TabIndex = 6
        Me.LabelX15.Text = "N.B.: E' necessario inserire le caratteristiche della  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          tamponatura adiacente al" & _
    " pilastro inferiore del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          nodo considerato"
        '
        'FRM_NE_Tamponatura
        '
        Me.AcceptButton = Me.BT_Save
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 348)
        Me.Controls.Add(Me.LabelX15)
        Me.Controls.Add(Me.BT_Save)
        Me.Controls.Add(Me.GroupPanel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_NE_Tamponatura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caratteristiche tamponatura"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents EMurTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fcMurTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tauTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IncPannTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SPannTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HPannTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LPannTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BT_Save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SPannInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents HPannInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LPannInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents fmInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tau0Info As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents BalloonTip2 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
End Class
