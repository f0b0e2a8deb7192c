' Stand-in for the DevExpress library: holds only what this program calls.
' Enumerations of DevExpress.XtraEditors.Controls that the designer files set.
Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Ellipsis
        Combo
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

End Namespace
