Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RinforzoTrave
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is Friend, so any code in the same assembly can reach it. It is
    ''' also WithEvents, so any method in this class whose Handles clause names the field is
    ''' attached to the control assigned to it. Reassigning the field detaches those handlers from
    ''' the old control and attaches them to the new one, and setting it to Nothing leaves them
    ''' attached to nothing.
    ''' </summary>
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisiDeiCarichiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A field of a container type only holds a reference, and it stays Nothing until a GroupPanel
    ''' is assigned to it. Code that reads the panel or its child controls before that assignment
    ''' raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents GroupPanel11 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents FlessioneLBL As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' ButtonX fields, like this one and those below, can drive work only through handlers attached
    ''' by a Handles clause in this class. Swapping in a new ButtonX instance through the field
    ''' carries those handlers across.
    ''' </summary>
    Friend WithEvents FlessioneBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DetailsFlessione As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel12 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TaglioLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents TaglioBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RelazioneBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The Text of a TextBoxX field such as this one is a String. Any arithmetic on it needs a
    ''' conversion, and a direct conversion such as CDbl throws on an empty box or non-numeric text.
    ''' The decimal separator that conversion accepts depends on the current culture.
    ''' </summary>
    Friend WithEvents fcdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AreaArmInfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AreaArmSUPTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents EcmTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents fydTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ftmTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fcmTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' GroupPanel5 is declared apart from GroupPanel4 and GroupPanel6, but the declaration order of
    ''' these fields has no effect on layout or nesting. Only the properties set on each control and
    ''' the container it is added to decide those.
    ''' </summary>
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents EsTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fymTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' A ComboBoxEx reports SelectedIndex as -1 while no item is selected. Any code that indexes
    ''' into its items from that value has to handle the empty selection first.
    ''' </summary>
    Friend WithEvents LvLConCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' This field is a TextBoxX like the other input boxes, so reading it as a number follows the
    ''' same parsing rules and failure cases as those boxes.
    ''' </summary>
    Friend WithEvents FattConfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CopriferroTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AltezzaTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LtraveTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents QSLUTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents QkTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Gk2TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Gk1TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' StyleManager1 is a component rather than a visible control, but being WithEvents it can
    ''' still have handlers attached through a Handles clause in the same way as the control fields.
    ''' </summary>
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents AreaInfluenzaTB As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' The Checked value of a CheckBoxX is a Boolean, so code that branches on it has just two
    ''' paths to keep consistent with whatever the related text boxes show.
    ''' </summary>
    Friend WithEvents AutoQTRSLU As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents QTRSLUTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX59 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' ModRinfTaglio is a ButtonX like FlessioneBT and TaglioBT, so what it does depends entirely
    ''' on whichever handlers are attached to it.
    ''' </summary>
    Friend WithEvents ModRinfTaglio As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SStaffeTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents alphaTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AStaffeTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX73 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel14 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DetailsTaglioBT As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' For a ToolStripMenuItem, a Click handler attached through Handles runs both when the user
    ''' picks the item and when code calls PerformClick on it.
    ''' </summary>
    Friend WithEvents TraveN1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TraveN2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupPanel15 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' MNegLBL is a LabelX, so any text shown in it is a String set by code. Nothing in its
    ''' declaration ties it to the VerMNEG or DetailsMNEG buttons declared after it.
    ''' </summary>
    Friend WithEvents MNegLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents VerMNEG As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DetailsMNEG As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' These four Double fields are plain private members, not controls, so only code in this
    ''' class, across all its partial files, can read or set them. Each holds 0 until that code
    ''' assigns it, so reading one before any assignment gives zero rather than an error.
    ''' </summary>
    Private MrdFRP_Local As Double
    ''' <summary>
    ''' These fields are Private, unlike the Friend controls above, so other forms in the assembly
    ''' cannot touch them. They live as long as the form instance does, so a value stored by one
    ''' method stays visible to later calls until it is overwritten. Readers therefore depend on the
    ''' order in which the class's methods assign them.
    ''' </summary>
    Private MrdCLS_Local As Double
    ''' <summary>
    ''' MrdFRPN_Local is a separate storage slot from MrdFRP_Local, so assigning one never changes
    ''' the other, and each must be set on its own before it is read.
    ''' </summary>
    Private MrdFRPN_Local As Double
    ''' <summary>
    ''' Like MrdCLS_Local, this Double can hold values such as NaN or Infinity if a division by zero
    ''' produces them. Any later comparison against it would then behave differently from one
    ''' against an ordinary number.
    ''' </summary>
    Private MrdCLSN_Local As Double

End Class
