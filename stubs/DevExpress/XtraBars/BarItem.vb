' Stand-in for the DevExpress library: holds only what this program calls.
' An item of a bar: caption, glyph, enabled, visible, hint and shortcut are shown on the tool strip
' items made for it; a click raises ItemClick.
Namespace DevExpress.XtraBars

    Public Class BarItem
        Inherits Component

        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)

        Private _Caption As String = ""
        Private _Glyph As Image
        Private _Enabled As Boolean = True
        Private _Visible As Boolean = True
        Private _Hint As String = ""
        Private ReadOnly lToolItems As New List(Of ToolStripItem)

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property ItemShortcut As BarShortcut

        Public Property Caption As String
            Get
                Return _Caption
            End Get
            Set(ByVal value As String)
                _Caption = value
                UpdateToolItems()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return _Glyph
            End Get
            Set(ByVal value As Image)
                _Glyph = value
                UpdateToolItems()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _Enabled
            End Get
            Set(ByVal value As Boolean)
                _Enabled = value
                UpdateToolItems()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _Visible
            End Get
            Set(ByVal value As Boolean)
                _Visible = value
                UpdateToolItems()
            End Set
        End Property

        Public Property Hint As String
            Get
                Return _Hint
            End Get
            Set(ByVal value As String)
                _Hint = value
                UpdateToolItems()
            End Set
        End Property

        ' a click: nothing happens on an item disabled or hidden
        Public Sub PerformClick()
            If Not _Enabled OrElse Not _Visible Then Return
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ' the tool strip item showing this item, in a bar or (bInMenu) in a drop-down menu
        Friend Overridable Function CreateToolItem(ByVal bInMenu As Boolean) As ToolStripItem
            Dim oItem As ToolStripItem
            If bInMenu Then oItem = New ToolStripMenuItem Else oItem = New ToolStripButton
            AddHandler oItem.Click, AddressOf ToolItemClick
            AddToolItem(oItem, bInMenu)
            Return oItem
        End Function

        Protected Sub AddToolItem(ByVal oItem As ToolStripItem, ByVal bInMenu As Boolean)
            If Not bInMenu Then
                ' glyph above the caption: the size is set here (Mono doesn't size such items by itself)
                oItem.TextImageRelation = TextImageRelation.ImageAboveText
                oItem.AutoSize = False
                oItem.Height = 31
            End If
            lToolItems.Add(oItem)
            UpdateToolItems()
        End Sub

        ' the width of a bar button for its caption in its font
        Friend Shared Sub SetToolItemWidth(ByVal oItem As ToolStripItem)
            If Not oItem.AutoSize AndAlso oItem.Owner IsNot Nothing Then oItem.Width = TextRenderer.MeasureText(oItem.Text, oItem.Owner.Font).Width + 4
        End Sub

        Private Sub ToolItemClick(ByVal sender As Object, ByVal e As EventArgs)
            PerformClick()
        End Sub

        Private Sub UpdateToolItems()
            For Each oItem As ToolStripItem In lToolItems
                oItem.Text = _Caption
                SetToolItemWidth(oItem)
                oItem.Image = _Glyph
                oItem.Enabled = _Enabled
                oItem.Visible = _Visible
                oItem.ToolTipText = _Hint
            Next
        End Sub

    End Class

End Namespace
