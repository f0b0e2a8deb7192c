' Stand-in for the DevExpress library: holds only what this program calls.
' A page of an XtraTabControl.
Namespace DevExpress.XtraTab

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New PageAppearance

    End Class

End Namespace
