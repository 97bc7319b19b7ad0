' Declares, as one part of a partial class, the controls of a form built on the DotNetBar
' Office2007Form base: labels, text boxes and a combo box inside group panels, two buttons, a
' balloon tip, a style manager, and a menu strip with its items. Each control field is declared
' WithEvents, so any method of the class can attach to that control's events with a Handles
' clause. Those handlers are bound only once the field holds an instance, and assigning a new
' instance moves them to it. The fields are Friend, so other code in the same assembly can reach
' the controls by name. Three Double fields keep values between event calls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RinforzoSolaio
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' The only list-selection control here. Its chosen entry is read through SelectedItem or
    ''' SelectedIndex, and the index is -1 while nothing is selected.
    ''' </summary>
    Friend WithEvents VincoliCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' These four text boxes take typed input as String. Any numeric use has to parse Text, and
    ''' that can fail on empty or non-numeric entries.
    ''' </summary>
    Friend WithEvents QSLUTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents QkTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Gk2TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Gk1TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The order of these field declarations does not set the order of items in the menu. That
    ''' order comes from how the items are added to the strip's item collections.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisiDeiCarichiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Five more text inputs in their own group panel. Like the others, they hold text that must be
    ''' parsed before any calculation.
    ''' </summary>
    Friend WithEvents ITravettiTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HsolettaTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BTravettoTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HTravettoTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LsolaioTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' Two text boxes kept in a separate group panel from the other inputs.
    ''' </summary>
    Friend WithEvents AreaArmInfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AreaArmSUPTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaterialeFLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents TipologiaFLBL As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' WithEvents on this button and on SelRinforzo means a method declared with Handles
    ''' DetailsFlessione.Click or Handles SelRinforzo.Click runs on each click, once the field is
    ''' assigned.
    ''' </summary>
    Friend WithEvents DetailsFlessione As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Infoht As DevComponents.DotNetBar.LabelX
    Friend WithEvents Infobt As DevComponents.DotNetBar.LabelX
    Friend WithEvents Infoi As DevComponents.DotNetBar.LabelX
    Friend WithEvents Infohs As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX73 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonInfoSolaio As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents SelRinforzo As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Two more menu items, declared after the rest. Their position in the menu still depends on
    ''' where they are added, not on this declaration order.
    ''' </summary>
    Friend WithEvents SolaioN1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SolaioN2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level makes these three fields Private. Each starts at 0.0 and keeps its last
    ''' assigned value for the life of the form instance.
    ''' </summary>
    Dim FC, MrdFRP_Local, MrdCLS_Local As Double

End Class
