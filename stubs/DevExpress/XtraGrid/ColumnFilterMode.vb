' Stand-in for the DevExpress library: holds only what this program calls.
Namespace DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

End Namespace
