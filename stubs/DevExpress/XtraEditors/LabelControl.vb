' Stand-in for the DevExpress library: holds only what this program calls.
' A label: everything the files set on it belongs to Label.
Namespace DevExpress.XtraEditors

    Public Class LabelControl
        Inherits Label

    End Class

End Namespace
