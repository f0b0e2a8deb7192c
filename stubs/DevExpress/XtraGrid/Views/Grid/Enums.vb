' Stand-in for the DevExpress library: holds only what this program calls.
' Enumerations of DevExpress.XtraGrid.Views.Grid that the designer files set.
Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

End Namespace
