' Stand-in for the DevExpress library: holds only what this program calls.
' An item opening a drop-down menu of its links.
Namespace DevExpress.XtraBars

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public Property PaintStyle As BarItemPaintStyle = BarItemPaintStyle.Standard

        Friend Overrides Function CreateToolItem(ByVal bInMenu As Boolean) As ToolStripItem
            Dim oItem As ToolStripDropDownItem
            If bInMenu Then oItem = New ToolStripMenuItem Else oItem = New ToolStripDropDownButton
            For Each oLink As LinkPersistInfo In LinksPersistInfo
                If oLink.BeginGroup AndAlso oItem.DropDownItems.Count > 0 Then oItem.DropDownItems.Add(New ToolStripSeparator)
                oItem.DropDownItems.Add(oLink.Item.CreateToolItem(True))
            Next
            AddToolItem(oItem, bInMenu)
            Return oItem
        End Function

    End Class

End Namespace
