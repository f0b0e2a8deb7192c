' Stand-in for the DevExpress library: holds only what this program calls.
Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

End Namespace
