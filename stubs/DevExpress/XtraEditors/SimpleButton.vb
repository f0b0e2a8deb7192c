' Stand-in for the DevExpress library: holds only what this program calls.
' A push button: everything the files set on it belongs to Button.
Namespace DevExpress.XtraEditors

    Public Class SimpleButton
        Inherits Button

    End Class

End Namespace
