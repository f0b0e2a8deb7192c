' NTSBarSubItem: a toolbar item opening a menu; GlyphPath loads its image as NTSBarButtonItem's does.
Public Class NTSBarSubItem
    Inherits DevExpress.XtraBars.BarSubItem

    Public Overridable WriteOnly Property GlyphPath As String
        Set(ByVal value As String)
            NTSBarButtonItem.CaricaGlyph(Me, value)
        End Set
    End Property

End Class
