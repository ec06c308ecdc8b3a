' Stand-in for DevComponents.DotNetBar, the commercial UI library of the forms, which no registry
' serves: the style enums that the designers set. Theming is a renderer, so they are kept as values.
Namespace DevComponents.DotNetBar
    Public Enum eStyle
        Metro
        VisualStudio2012Dark
    End Enum

    Public Enum eButtonColor
        Flat
        OrangeWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    Public Enum ePopupSide
        [Default]
        Left
        Right
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBorder
        PanelText
    End Enum

    Public Enum eBorderType
        SingleLine
        ThinSingleLine
    End Enum

    Public Enum eBorderSide
        None
    End Enum
End Namespace
