<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_NI_Tamponatura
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_NI_Tamponatura))
        Me.BT_Save = New DevComponents.DotNetBar.ButtonX()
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
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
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
        Me.BalloonTip2 = New DevComponents.DotNetBar.BalloonTip()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.EMurTB2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fcMurTB2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tauTB2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IncPannTB2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SPannTB2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HPannTB2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LPannTB2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BT_Save
        '
        Me.BT_Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Save.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Save.Location = New System.Drawing.Point(12, 306)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(284, 23)
        Me.BT_Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Save.TabIndex = 2
        Me.BT_Save.Text = "Salva modifiche"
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
        'BalloonTip1
        '
        Me.BalloonTip1.DefaultBalloonWidth = 100
        '
        'LabelX15
        '
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(20, 260)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(269, 40)
        Me.LabelX15.TabIndex = 9
        Me.LabelX15.Text = "N.B.: E' necessario inserire le caratteristiche della  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          tamponatura adiacente al <u>pilastro " & _
    "inferiore</u> del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          nodo considerato"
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
        'BalloonTip2
        '
        Me.BalloonTip2.DefaultBalloonWidth = 200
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
        Me.GroupPanel1.Size = New System.Drawing.Size(280, 238)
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
        Me.GroupPanel1.Text = "Caratteristiche pannello a sinistra del pilastro"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.EMurTB2)
        Me.GroupPanel2.Controls.Add(Me.fcMurTB2)
        Me.GroupPanel2.Controls.Add(Me.tauTB2)
        Me.GroupPanel2.Controls.Add(Me.IncPannTB2)
        Me.GroupPanel2.Controls.Add(Me.SPannTB2)
        Me.GroupPanel2.Controls.Add(Me.HPannTB2)
        Me.GroupPanel2.Controls.Add(Me.LPannTB2)
        Me.GroupPanel2.Controls.Add(Me.LabelX16)
        Me.GroupPanel2.Controls.Add(Me.LabelX17)
        Me.GroupPanel2.Controls.Add(Me.LabelX18)
        Me.GroupPanel2.Controls.Add(Me.LabelX20)
        Me.GroupPanel2.Controls.Add(Me.LabelX21)
        Me.GroupPanel2.Controls.Add(Me.LabelX23)
        Me.GroupPanel2.Controls.Add(Me.LabelX26)
        Me.GroupPanel2.Controls.Add(Me.LabelX27)
        Me.GroupPanel2.Controls.Add(Me.LabelX28)
        Me.GroupPanel2.Controls.Add(Me.LabelX29)
        Me.GroupPanel2.Controls.Add(Me.LabelX30)
        Me.GroupPanel2.Controls.Add(Me.LabelX31)
        Me.GroupPanel2.Controls.Add(Me.LabelX32)
        Me.GroupPanel2.Controls.Add(Me.LabelX33)
        Me.GroupPanel2.Controls.Add(Me.LabelX34)
        Me.GroupPanel2.Controls.Add(Me.LabelX35)
        Me.GroupPanel2.Controls.Add(Me.LabelX36)
        Me.GroupPanel2.Controls.Add(Me.LabelX37)
        Me.GroupPanel2.Controls.Add(Me.LabelX38)
        Me.GroupPanel2.Controls.Add(Me.LabelX39)
        Me.GroupPanel2.Controls.Add(Me.LabelX40)
        Me.GroupPanel2.Controls.Add(Me.LabelX41)
        Me.GroupPanel2.Controls.Add(Me.LabelX42)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(310, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(280, 240)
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
        Me.GroupPanel2.TabIndex = 3
        Me.GroupPanel2.Text = "Caratteristiche pannello a destra del pilastro"
        '
        'EMurTB2
        '
        '
        '
        '
        Me.EMurTB2.Border.Class = "TextBoxBorder"
        Me.EMurTB2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EMurTB2.Location = New System.Drawing.Point(172, 188)
        Me.EMurTB2.Name = "EMurTB2"
        Me.EMurTB2.Size = New System.Drawing.Size(60, 20)
        Me.EMurTB2.TabIndex = 7
        '
        'fcMurTB2
        '
        '
        '
        '
        Me.fcMurTB2.Border.Class = "TextBoxBorder"
        Me.fcMurTB2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fcMurTB2.Location = New System.Drawing.Point(172, 155)
        Me.fcMurTB2.Name = "fcMurTB2"
        Me.fcMurTB2.Size = New System.Drawing.Size(60, 20)
        Me.fcMurTB2.TabIndex = 6
        '
        'tauTB2
        '
        '
        '
        '
        Me.tauTB2.Border.Class = "TextBoxBorder"
        Me.tauTB2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tauTB2.Location = New System.Drawing.Point(172, 122)
        Me.tauTB2.Name = "tauTB2"
        Me.tauTB2.Size = New System.Drawing.Size(60, 20)
        Me.tauTB2.TabIndex = 5
        '
        'IncPannTB2
        '
        '
        '
        '
        Me.IncPannTB2.Border.Class = "TextBoxBorder"
        Me.IncPannTB2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IncPannTB2.Enabled = False
        Me.IncPannTB2.Location = New System.Drawing.Point(172, 93)
        Me.IncPannTB2.Name = "IncPannTB2"
        Me.IncPannTB2.Size = New System.Drawing.Size(60, 20)
        Me.IncPannTB2.TabIndex = 4
        '
        'SPannTB2
        '
        '
        '
        '
        Me.SPannTB2.Border.Class = "TextBoxBorder"
        Me.SPannTB2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SPannTB2.Location = New System.Drawing.Point(172, 67)
        Me.SPannTB2.Name = "SPannTB2"
        Me.SPannTB2.Size = New System.Drawing.Size(60, 20)
        Me.SPannTB2.TabIndex = 3
        '
        'HPannTB2
        '
        '
        '
        '
        Me.HPannTB2.Border.Class = "TextBoxBorder"
        Me.HPannTB2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HPannTB2.Location = New System.Drawing.Point(172, 41)
        Me.HPannTB2.Name = "HPannTB2"
        Me.HPannTB2.Size = New System.Drawing.Size(60, 20)
        Me.HPannTB2.TabIndex = 2
        '
        'LPannTB2
        '
        '
        '
        '
        Me.LPannTB2.Border.Class = "TextBoxBorder"
        Me.LPannTB2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LPannTB2.Location = New System.Drawing.Point(172, 15)
        Me.LPannTB2.Name = "LPannTB2"
        Me.LPannTB2.Size = New System.Drawing.Size(60, 20)
        Me.LPannTB2.TabIndex = 1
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
        Me.LabelX16.Location = New System.Drawing.Point(238, 94)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(7, 15)
        Me.LabelX16.TabIndex = 0
        Me.LabelX16.Text = "°"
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
        Me.LabelX17.Location = New System.Drawing.Point(238, 189)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(25, 15)
        Me.LabelX17.TabIndex = 0
        Me.LabelX17.Text = "MPa"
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
        Me.LabelX18.Location = New System.Drawing.Point(238, 156)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(25, 15)
        Me.LabelX18.TabIndex = 0
        Me.LabelX18.Text = "MPa"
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
        Me.LabelX20.Location = New System.Drawing.Point(238, 123)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(25, 15)
        Me.LabelX20.TabIndex = 0
        Me.LabelX20.Text = "MPa"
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
        Me.LabelX21.Location = New System.Drawing.Point(238, 68)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(17, 15)
        Me.LabelX21.TabIndex = 0
        Me.LabelX21.Text = "cm"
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
        Me.LabelX23.Location = New System.Drawing.Point(238, 42)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(17, 15)
        Me.LabelX23.TabIndex = 0
        Me.LabelX23.Text = "cm"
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
        Me.LabelX26.Location = New System.Drawing.Point(238, 16)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(17, 15)
        Me.LabelX26.TabIndex = 0
        Me.LabelX26.Text = "cm"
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
        Me.LabelX27.Location = New System.Drawing.Point(14, 189)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(117, 15)
        Me.LabelX27.TabIndex = 0
        Me.LabelX27.Text = "Modulo di elasticità (E):"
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
        Me.LabelX28.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(100, 166)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(10, 12)
        Me.LabelX28.TabIndex = 0
        Me.LabelX28.Text = "m"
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
        Me.LabelX29.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(99, 133)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(7, 12)
        Me.LabelX29.TabIndex = 0
        Me.LabelX29.Text = "0"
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
        Me.LabelX30.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(90, 162)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(28, 15)
        Me.LabelX30.TabIndex = 0
        Me.LabelX30.Text = "(f    ):"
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
        Me.LabelX31.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.LabelX31.Location = New System.Drawing.Point(88, 129)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(23, 16)
        Me.LabelX31.TabIndex = 0
        Me.LabelX31.Text = "(t   )"
        '
        'LabelX32
        '
        Me.LabelX32.AutoSize = True
        Me.LabelX32.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX32.BackgroundStyle.Class = ""
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(14, 94)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(108, 15)
        Me.LabelX32.TabIndex = 0
        Me.LabelX32.Text = "Inclinazione pannello:"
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
        Me.LabelX33.Location = New System.Drawing.Point(14, 68)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(110, 15)
        Me.LabelX33.TabIndex = 0
        Me.LabelX33.Text = "Spessore pannello (t):"
        '
        'LabelX34
        '
        Me.LabelX34.AutoSize = True
        Me.LabelX34.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX34.BackgroundStyle.Class = ""
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(14, 42)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(103, 15)
        Me.LabelX34.TabIndex = 0
        Me.LabelX34.Text = "Altezza pannello (h):"
        '
        'LabelX35
        '
        Me.LabelX35.AutoSize = True
        Me.LabelX35.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX35.BackgroundStyle.Class = ""
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX35.Location = New System.Drawing.Point(127, 163)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(9, 15)
        Me.LabelX35.TabIndex = 0
        Me.LabelX35.Text = "?"
        '
        'LabelX36
        '
        Me.LabelX36.AutoSize = True
        Me.LabelX36.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX36.BackgroundStyle.Class = ""
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX36.Location = New System.Drawing.Point(127, 130)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(9, 15)
        Me.LabelX36.TabIndex = 0
        Me.LabelX36.Text = "?"
        '
        'LabelX37
        '
        Me.LabelX37.AutoSize = True
        Me.LabelX37.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX37.Location = New System.Drawing.Point(135, 67)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(9, 15)
        Me.LabelX37.TabIndex = 0
        Me.LabelX37.Text = "?"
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
        Me.LabelX38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX38.Location = New System.Drawing.Point(135, 42)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(9, 15)
        Me.LabelX38.TabIndex = 0
        Me.LabelX38.Text = "?"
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
        Me.LabelX39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX39.Location = New System.Drawing.Point(135, 16)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(9, 15)
        Me.LabelX39.TabIndex = 0
        Me.LabelX39.Text = "?"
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
        Me.LabelX40.Location = New System.Drawing.Point(14, 16)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(117, 15)
        Me.LabelX40.TabIndex = 0
        Me.LabelX40.Text = "Lunghezza pannello (l):"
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
        Me.LabelX41.Location = New System.Drawing.Point(14, 117)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(129, 27)
        Me.LabelX41.TabIndex = 0
        Me.LabelX41.Text = "Resistenza caratt. a taglio " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "della muratura          :"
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
        Me.LabelX42.Location = New System.Drawing.Point(14, 150)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(139, 27)
        Me.LabelX42.TabIndex = 0
        Me.LabelX42.Text = "Res. caratt. a compressione " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "della muratura"
        '
        'LabelX43
        '
        '
        '
        '
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX43.Location = New System.Drawing.Point(317, 264)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(269, 40)
        Me.LabelX43.TabIndex = 9
        Me.LabelX43.Text = "N.B.: E' necessario inserire le caratteristiche della  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          tamponatura a destra del <u>p" & _
    "ilastro inferiore</u> del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          nodo considerato"
        '
        'FRM_NI_Tamponatura
        '
        Me.AcceptButton = Me.BT_Save
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(308, 342)
        Me.Controls.Add(Me.BT_Save)
        Me.Controls.Add(Me.LabelX43)
        Me.Controls.Add(Me.LabelX15)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_NI_Tamponatura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caratteristiche tamponatura"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT_Save As DevComponents.DotNetBar.ButtonX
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
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents fmInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tau0Info As DevComponents.DotNetBar.LabelX
    Friend WithEvents SPannInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents HPannInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LPannInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonTip2 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents EMurTB2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fcMurTB2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tauTB2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IncPannTB2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SPannTB2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HPannTB2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LPannTB2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
End Class
