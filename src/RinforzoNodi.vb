Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RinforzoNodi
    Inherits DevComponents.DotNetBar.Office2007Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so any method with a matching Handles clause is
    ''' wired to that control's events automatically, and assigning a new instance to the field
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_CTamp As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel14 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents FattConfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LvLConCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TagPannNodoCB As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents AzTampCB As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GenRelBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents VerLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents VerifBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TaglioPannNodoBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AzTampBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DetailsVerificheNodiBT As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' The menu fields use short type names, while the DotNetBar fields around them spell out the
    ''' full namespace.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuovoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalvaConNomeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileDiEsempioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NodoN1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChiudiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RelazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TerminiDiServizioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformazioniSuPritaTraToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BTN_CTrave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel12 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_CPilINF As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel13 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_CPilSUP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CB_Piano As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_Materiali As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Dim at class level makes the field private to the form; the array starts as Nothing, so code
    ''' that reads it must check for Nothing or assign it before indexing.
    ''' </summary>
    Dim CarTec4() As String = Nothing
    ''' <summary>
    ''' These four Double fields share one declaration and hold 0 until assigned; as instance
    ''' fields, their values persist between event handlers for the life of the form.
    ''' </summary>
    Dim Mrd_Def, x_Def, MrdT_Def, xT_Def As Double

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the control fields, because they
    ''' are Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form always releases its own resources, even if
        ' disposing the component container throws.
        Try
            ' When disposing is False, as on the finalizer path, managed components are left
            ' alone; the Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base class make the same split between managed
            ' cleanup and finalizer cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
