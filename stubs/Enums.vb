' Stand-in for DevComponents.DotNetBar: the enumerations that PelviRel's designer code sets, with
' only the values it uses. The styling values are stored and otherwise unused.
Namespace DevComponents.DotNetBar

    ''' <summary>A shortcut's value is the key combination that raises the item's Click.</summary>
    Public Enum eShortcut
        CtrlN = Keys.Control Or Keys.N
        CtrlO = Keys.Control Or Keys.O
        CtrlS = Keys.Control Or Keys.S
        CtrlP = Keys.Control Or Keys.P
        CtrlZ = Keys.Control Or Keys.Z
        CtrlX = Keys.Control Or Keys.X
        CtrlC = Keys.Control Or Keys.C
        CtrlV = Keys.Control Or Keys.V
        CtrlF = Keys.Control Or Keys.F
        CtrlR = Keys.Control Or Keys.R
        CtrlE = Keys.Control Or Keys.E
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
    End Enum

    Public Enum eButtonStyle
        ImageAndText
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
        BlueWithBackground
    End Enum

    Public Enum eOrientation
        Vertical
    End Enum

    Public Enum eHotTrackingStyle
        Image
    End Enum

    Public Enum eBorderSide
        Bottom
    End Enum

    Public Enum eBorderType
        Etched
    End Enum

    Public Enum eColorSchemePart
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

End Namespace

Namespace DevComponents.DotNetBar.Rendering

    Public Enum eOffice2007ColorScheme
        Black
    End Enum

End Namespace
