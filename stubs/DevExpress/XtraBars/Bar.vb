' Stand-in for the DevExpress library: holds only what this program calls.
' A toolbar: its links become the items of a ToolStrip.
Namespace DevExpress.XtraBars

    Public Class Bar

        Public Property BarName As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property Text As String = ""
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions

        Friend Function CreateToolStrip() As ToolStrip
            Dim oStrip As New ToolStrip
            oStrip.GripStyle = ToolStripGripStyle.Hidden
            oStrip.Text = Text
            For Each oLink As LinkPersistInfo In LinksPersistInfo
                If oLink.BeginGroup AndAlso oStrip.Items.Count > 0 Then oStrip.Items.Add(New ToolStripSeparator)
                oStrip.Items.Add(oLink.Item.CreateToolItem(False))
            Next
            Return oStrip
        End Function

    End Class

End Namespace
