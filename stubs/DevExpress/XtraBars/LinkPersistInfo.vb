' Stand-in for the DevExpress library: holds only what this program calls.
' An item shown in a bar or a sub-menu, with a separator before it when BeginGroup.
Namespace DevExpress.XtraBars

    Public Class LinkPersistInfo

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(ByVal oItem As BarItem)
            Item = oItem
        End Sub

        Public Sub New(ByVal oItem As BarItem, ByVal bBeginGroup As Boolean)
            Item = oItem
            BeginGroup = bBeginGroup
        End Sub

    End Class

End Namespace
