' Stand-in for the DevExpress library: holds only what this program calls.
' Enumerations of DevExpress.XtraBars that the designer files set.
Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

End Namespace
