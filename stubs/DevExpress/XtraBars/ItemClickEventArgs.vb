' Stand-in for the DevExpress library: holds only what this program calls.
' The item clicked, for BarItem.ItemClick.
Namespace DevExpress.XtraBars

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As BarItem

        Public Sub New(ByVal oItem As BarItem)
            Item = oItem
        End Sub

    End Class

End Namespace
