' Stand-in for the DevComponents DotNetBar library, which can't be had here: the message box,
' the balloon tip and the tab control, each on its Windows Forms counterpart.
Namespace DevComponents.DotNetBar

    ''' <summary>Shows a Windows Forms message box; the look settings are only held.</summary>
    Public NotInheritable Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean
        Public Shared Property ButtonsDividerVisible As Boolean

        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    ''' <summary>Shows a control's balloon text as a tool tip.</summary>
    Public Class BalloonTip
        Inherits Component

        Private ReadOnly Tip As New ToolTip

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' DefaultBalloonWidth and ShowCloseButton are only held in this stub, so the tip gets no
        ''' close button, unlike DotNetBar's BalloonTip, which draws one on the balloon when
        ''' ShowCloseButton is set.
        ''' </summary>
        Public Property DefaultBalloonWidth As Integer
        Public Property ShowCloseButton As Boolean

        Public Property InitialDelay As Integer
            Get
                Return Tip.InitialDelay
            End Get
            Set(value As Integer)
                Tip.InitialDelay = value
            End Set
        End Property

        Public Property ShowAlways As Boolean
            Get
                Return Tip.ShowAlways
            End Get
            Set(value As Boolean)
                Tip.ShowAlways = value
            End Set
        End Property

        Public Sub SetBalloonText(control As Control, text As String)
            Tip.SetToolTip(control, text)
        End Sub

        Public Function GetBalloonText(control As Control) As String
            Return Tip.GetToolTip(control)
        End Function
    End Class

    ''' <summary>An item of a tab strip or of a control box.</summary>
    Public Class BaseItem
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property GlobalItem As Boolean
        Public ReadOnly Property SubItems As New List(Of BaseItem)
    End Class

    Public Class SuperTabItem
        Inherits BaseItem

        Friend Owner As SuperTabControl
        Public Property AttachedControl As Control

        ''' <summary>True when this tab's panel is the one shown.</summary>
        Public ReadOnly Property IsSelected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedTab Is Me
            End Get
        End Property
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel

        Public Property TabItem As SuperTabItem
    End Class

    ''' <summary>The close and menu boxes that a tab strip can show; only held.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    ''' <summary>Tabs on a strip of buttons along the top; the selected tab's panel is shown.</summary>
    Public Class SuperTabControl
        Inherits Panel
        Implements ISupportInitialize

        Private Const StripHeight As Integer = 25
        Private ReadOnly Strip As New FlowLayoutPanel With {.Location = Point.Empty, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .MaximumSize = New Size(0, StripHeight), .WrapContents = False}
        Private SelectedIndex As Integer

        Public Sub New()
            Padding = New Padding(0, StripHeight, 0, 0)
            Controls.Add(Strip)
            Tabs = New TabCollection(Me)
        End Sub

        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property Tabs As TabCollection
        ''' <summary>
        ''' ReorderTabsEnabled is only held in this stub, so its strip buttons stay in the order
        ''' they were added, unlike DotNetBar's SuperTabControl, which lets the user drag tabs into
        ''' a new order when it is set.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
                ShowSelected()
            End Set
        End Property

        Public ReadOnly Property SelectedTab As SuperTabItem
            Get
                If SelectedIndex < 0 OrElse SelectedIndex >= Tabs.Count Then Return Nothing
                Return Tabs(SelectedIndex)
            End Get
        End Property

        Private Sub ShowSelected()
            For i = 0 To Tabs.Count - 1
                Dim item = Tabs(i)
                If item.AttachedControl IsNot Nothing Then
                    item.AttachedControl.Visible = (i = SelectedIndex)
                End If
                Dim button = DirectCast(Strip.Controls(i), RadioButton)
                ' The designer sets the items' captions after it adds them.
                button.Text = item.Text
                button.Checked = (i = SelectedIndex)
                button.Font = If(i = SelectedIndex, If(SelectedTabFont, Font), If(TabFont, Font))
            Next
        End Sub

        Friend Sub AddTab(item As SuperTabItem)
            item.Owner = Me
            Dim button As New RadioButton With {.Appearance = Appearance.Button, .AutoSize = True, .Margin = New Padding(0)}
            AddHandler button.Click, Sub() SelectedTabIndex = Tabs.IndexOf(item)
            Strip.Controls.Add(button)
            ShowSelected()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelected()
        End Sub

        Public Class TabCollection
            Inherits List(Of SuperTabItem)

            Private ReadOnly Owner As SuperTabControl

            Friend Sub New(owner As SuperTabControl)
                Me.Owner = owner
            End Sub

            Public Shadows Sub AddRange(items As BaseItem())
                For Each item As SuperTabItem In items
                    Add(item)
                    Owner.AddTab(item)
                Next
            End Sub
        End Class
    End Class

End Namespace
