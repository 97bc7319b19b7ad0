' Stand-in for the DevComponents DotNetBar library, which can't be had here: the enums and the
' style objects that the designers set. Style values are only held.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        [Default]
        Square
        Rounded
        Diagonal
    End Enum

    Public Enum eStyleBorderType
        None
        [Single]
        Solid
        Dash
        Dot
        DashDot
        DashDotDot
        [Double]
        Etched
        Raised
        Lowered
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum eDotNetBarStyle
        OfficeXP
        Office2000
        VS2005
        Office2003
        Office2007
        StyleManagerControlled
        Office2010
        Windows7
        Metro
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBorder
        PanelText
        ItemText
        BarDockedBorder
        BarDockedText
    End Enum

    Public Enum eButtonColor
        None
        BlueWithBackground
        Orange
        OrangeWithBackground
        Magenta
        BlueOrb
        Office2010
        Flat
    End Enum

    Public Enum eStyle
        Office2007Blue
        Office2010Silver
        Metro
    End Enum

    ''' <summary>Holds the look that a designer sets on a control's Style, Border or BackgroundStyle.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
    End Class

    ''' <summary>Sets the program's colour scheme: the style is only held.</summary>
    Public Class StyleManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Rendering
    ''' <summary>Names the namespace that the program imports; nothing in it is used.</summary>
    Public Module RenderingNamespace
    End Module
End Namespace

Namespace DevComponents.Editors.IntegerInput
    ''' <summary>Names the namespace that the program imports; nothing in it is used.</summary>
    Public Module IntegerInputNamespace
    End Module
End Namespace
