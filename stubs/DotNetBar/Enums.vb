' Stand-in for DevComponents DotNetBar (not served by any registry): the enumerations that the
' program's designer files use. They only choose a look, so the values carry no behaviour.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    Public Enum eDotNetBarStyle
        Office2000
        Office2007
        Windows7
        Metro
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        None
        PanelText
        PanelBorder
        PanelBackground
        PanelBackground2
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
        BlueWithBackground
        BlueOrb
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    <Flags()> Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    Public Enum eStyle
        Windows7Blue
    End Enum

    Public Enum eDockSide
        Top
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

End Namespace
