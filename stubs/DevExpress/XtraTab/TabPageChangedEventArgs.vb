' Stand-in for the DevExpress library: holds only what this program calls.
' The arguments of a change of the selected page (the handlers read none of them).
Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

    End Class

End Namespace
