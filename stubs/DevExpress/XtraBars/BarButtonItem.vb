' Stand-in for the DevExpress library: holds only what this program calls.
' A button of a bar (a plain item in a sub-menu).
Namespace DevExpress.XtraBars

    Public Class BarButtonItem
        Inherits BarItem

    End Class

End Namespace
