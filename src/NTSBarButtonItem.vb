' NTSBarButtonItem: a toolbar button; GlyphPath loads its image from that file (a missing file leaves
' the image as it is).
Public Class NTSBarButtonItem
    Inherits DevExpress.XtraBars.BarButtonItem

    Public Overridable WriteOnly Property GlyphPath As String
        Set(ByVal value As String)
            CaricaGlyph(Me, value)
        End Set
    End Property

    ' the image of a bar item (this one or an NTSBarSubItem) from the file strPath
    Friend Shared Sub CaricaGlyph(ByVal oItem As DevExpress.XtraBars.BarItem, ByVal strPath As String)
        ' i percorsi del programma usano "\": qui diventano il separatore del sistema
        Dim strFile As String = strPath.Replace("\"c, IO.Path.DirectorySeparatorChar)
        If IO.File.Exists(strFile) Then oItem.Glyph = Image.FromFile(strFile)
    End Sub

End Class
