' Stand-in for DevComponents DotNetBar (a commercial library no registry serves): the style enums and
' settings that the forms' designers set. They only hold their values.
Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        OrangeWithBackground
        BlueWithBackground
        Office2007WithBackground
    End Enum

    ''' <summary>
    ''' The library's eDotNetBarStyle holds more styles, such as Office2003 and VS2005. Only
    ''' Office2007 is declared here, so it has the value 0.
    ''' </summary>
    Public Enum eDotNetBarStyle
        Office2007
    End Enum

    Public Enum eColorSchemePart
        BarBackground
        BarBackground2
        ItemText
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eCornerType
        Rounded
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum ePopupAnimation
        Unfold
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    Public Class InputButtonSettings
        Public Property Visible As Boolean
    End Class

End Namespace
