' Part of a form class built on the DotNetBar Office2007Form. It holds the form's labels, buttons,
' group panels, picture boxes, text box and two menu items as fields, and keeps three Double
' values at class level.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RinforzoPilastro
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events with Handles clauses. Assigning a new
    ''' object to a field moves those bindings to the new object.
    ''' </summary>
    Friend WithEvents DiametroLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents AreaSezTrLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents AreaMisLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents VerConfinBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ConfinLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents DetailsConfinBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents VerConfGP As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents AslTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Aslmm2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AslLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents PilastroN1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PilastroN2ToolStripMenuItem As ToolStripMenuItem

    'Dichiarazione delle variabili globali
    Dim MrdFRP_Local As Double
    ''' <summary>
    ''' Dim at class level declares private fields, so these values are shared by the class's
    ''' methods and stay 0 until assigned.
    ''' </summary>
    Dim MrdCLS_Local As Double
    Dim MrdC_Local As Double
End Class
