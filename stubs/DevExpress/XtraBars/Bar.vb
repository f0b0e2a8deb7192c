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

        Friend Function CreateToolStrip(ByVal oFont As Font) As ToolStrip
            Dim oStrip As New ToolStrip
            oStrip.GripStyle = ToolStripGripStyle.Hidden
            oStrip.Text = Text
            ' a smaller font, so that every button of the window's bar fits its width
            oStrip.Font = New Font(oFont.FontFamily, 7)
            oStrip.AutoSize = False
            oStrip.Height = 33
            For Each oLink As LinkPersistInfo In LinksPersistInfo
                If oLink.BeginGroup AndAlso oStrip.Items.Count > 0 Then oStrip.Items.Add(New ToolStripSeparator)
                Dim oItem As ToolStripItem = oLink.Item.CreateToolItem(False)
                oStrip.Items.Add(oItem)
                BarItem.SetToolItemWidth(oItem)
            Next
            Return oStrip
        End Function

    End Class

End Namespace
