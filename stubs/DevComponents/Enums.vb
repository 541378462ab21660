' Stand-in for the DevComponents DotNetBar control library, which can't be had here.
' Enumerations: only the members the program names (integer casts such as CType(8, eDotNetBarStyle) also work).

Namespace DevComponents.DotNetBar

    Public Enum eColorSchemePart
        PanelBackground = 1
        PanelBackground2
        PanelBorder
        PanelText
        ItemText
        BarDockedBorder
        BarBackground
        BarBackground2
        BarDockedBackground
        BarDockedBackground2
        ItemPressedBackground
        ItemPressedBackground2
        ItemPressedBorder
        ItemPressedText
        BarText
    End Enum

    Public Enum eStyleBorderType
        Solid = 1
    End Enum

    Public Enum eCornerType
        Square = 1
        Rounded
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eDotNetBarStyle
        Office2000
        OfficeXP
        Office2003
        VS2005
        Office2007
        Office2010
        Metro
        StyleManagerControlled
    End Enum

    Public Enum eButtonStyle
        ImageAndText = 1
    End Enum

    Public Enum eButtonColor
        Flat
        BlueOrb
        BlueWithBackground
        Magenta
        Office2007WithBackground
        Orange
        OrangeWithBackground
        Yellow
    End Enum

    Public Enum eBorderType
        SingleLine = 1
        RaisedInner
    End Enum

    Public Enum eBorderSide
        Bottom = 8
    End Enum

    Public Enum eItemAlignment
        Center = 1
        Far
    End Enum

    Public Enum eDockSide
        Top = 1
        Document = 5
    End Enum

    Public Enum eBarType
        StatusBar = 2
    End Enum

    Public Enum eSuperTabStyle
        Office2010BackstageBlue = 2
    End Enum

    Public Enum eSuperTabLayoutType
        SingleLine
        SingleLineFit
    End Enum

    Public Enum eCollapseDirection
        LeftToRight
    End Enum

    Public Enum eImagePosition
        Top = 1
    End Enum

    Public Enum ImageAlignment
        MiddleLeft = 4
    End Enum

    Public Enum eStyle
        Office2007Blue
    End Enum

    Public Enum eShortcut
        F1 = 1
        F2
        F3
        F4
        F5
        F6
        F7
        F8
        F9
        F10
        F11
        F12
        AltF1
        AltF2
        AltF3
        AltF4
        AltF5
        AltF6
        Ctrl1
        Ctrl2
        Ctrl3
        Ctrl4
        CtrlA
        CtrlC
        CtrlD
        CtrlE
        CtrlI
        CtrlJ
        CtrlO
        CtrlP
        CtrlQ
        CtrlR
        CtrlS
        CtrlT
        CtrlU
        CtrlV
        CtrlX
        CtrlY
        CtrlZ
        CtrlShiftC
        CtrlShiftE
        CtrlShiftM
        CtrlShiftP
        CtrlShiftR
        CtrlShiftT
        CtrlShiftX
        Del
        Ins
    End Enum

End Namespace

Namespace DevComponents.DotNetBar.Validator

    Public Enum eHighlightColor
        Red = 1
    End Enum

End Namespace
