' Designer-generated partial declaration of a window built on the DotNetBar Office2007Form,
' holding the menu, panel, button, text, combo, check box and label controls as WithEvents fields.
' The constructor runs InitializeComponent, and Dispose releases the components container before
' the base form tears itself down. The form also keeps a string array and four Double fields that
' start empty or zero.
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FRM_NodoInterno
    Inherits DevComponents.DotNetBar.Office2007Form

    'Richiesto da Progettazione Windows Form.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method declared with Handles on these fields receive their events, and
    ''' assigning a new control to a field moves those handlers to it; Friend exposes the fields to
    ''' the rest of the assembly.
    ''' </summary>
    Friend WithEvents SalvaConNomeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_Materiali As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel14 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents FattConfTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LvLConCB As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NodoN1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CB_Piano As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ChiudiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TaglioPannNodoBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AzTampBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TagPannNodoCB As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents AzTampCB As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel13 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_CPilSUP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RelazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TerminiDiServizioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformazioniSuPritaTraToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GenRelBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents VerLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents DetailsVerificheNodiBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents VerifBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_CTrave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents FileDiEsempioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupPanel12 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_CPilINF As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BTN_CTamp As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuovoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager

    ''' <summary>
    ''' Starts as Nothing rather than an empty array, so reading Length or an index before it is
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Dim CarTec4() As String = Nothing

#Region "Variabili Funzione"

    ''' <summary>
    ''' These Doubles take the default value 0 until code assigns them.
    ''' </summary>
    Dim Mrd_Def As Double
    Dim x_Def As Double
    Dim MrdT_Def As Double
    Dim xT_Def As Double
#End Region

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until then every
    ''' WithEvents field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone; it is Nothing if no component was ever added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
