' Stand-in for the DevComponents.DotNetBar control library: the enumerations the project's forms set.
' They only have to be accepted; nothing here draws in their colours or styles.
Namespace DevComponents.DotNetBar
    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Office2000
        Office2007
    End Enum

    Public Enum eCornerType
        Rounded
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        [Single]
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eSliderLabelPosition
        Left
        Right
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum eRibbonTabColor
        [Default]
        Orange
        Green
    End Enum

    Public Enum eHotTrackingStyle
        Color
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Rendering
    Public Enum eOffice2007ColorScheme
        VistaGlass
    End Enum
End Namespace
