' Stand-in for the DevComponents DotNetBar library, which can't be had here: each control is
' the Windows Forms control it stands for, with the members the program sets.
Namespace DevComponents.DotNetBar

    Public Class Office2007Form
        Inherits Form

        Public Property EnableGlass As Boolean
    End Class

    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle

        ''' <summary>Raises Click even when the form is hidden or not yet shown.</summary>
        Public Shadows Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
        Public Property FocusHighlightEnabled As Boolean
        Public Property FocusHighlightColor As Color

        ''' <summary>Setting the text it already holds raises no TextChanged, as on Windows.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If value <> MyBase.Text Then MyBase.Text = value
            End Set
        End Property
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle

        ''' <summary>Draws each item's text, as the designers set an owner-drawn list.</summary>
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class CheckBoxX
        Inherits CheckBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property CheckValue As Object
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>
    ''' A panel that shows its Text as a title; its controls stand in the area below the title,
    ''' where their locations are measured from.
    ''' </summary>
    Public Class GroupPanel
        Inherits Panel

        Private Const TitleHeight As Integer = 18
        Private ReadOnly Client As Panel

        Public Sub New()
            Padding = New Padding(1, TitleHeight, 1, 1)
            Client = New Panel With {.Dock = DockStyle.Fill}
            Controls.Add(Client)
        End Sub

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DrawTitleBox As Boolean
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle

        Protected Overrides Function CreateControlsInstance() As ControlCollection
            Return New ClientControls(Me)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, TitleHeight), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        Private Class ClientControls
            Inherits ControlCollection

            Private ReadOnly Panel As GroupPanel

            Public Sub New(owner As GroupPanel)
                MyBase.New(owner)
                Panel = owner
            End Sub

            Public Overrides Sub Add(value As Control)
                If Panel.Client Is Nothing OrElse value Is Panel.Client Then
                    MyBase.Add(value)
                Else
                    Panel.Client.Controls.Add(value)
                End If
            End Sub
        End Class
    End Class

End Namespace
