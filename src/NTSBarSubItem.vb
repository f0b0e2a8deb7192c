' NTSBarSubItem: a toolbar item opening a menu; GlyphPath loads its image from that file (a missing
' file leaves the image as it is).
Public Class NTSBarSubItem
    Inherits DevExpress.XtraBars.BarSubItem

    Private strGlyphPath As String = ""

    Public Overridable Property GlyphPath As String
        Get
            Return strGlyphPath
        End Get
        Set(ByVal value As String)
            strGlyphPath = value
            ' i percorsi del programma usano "\": qui diventano il separatore del sistema
            Dim strFile As String = value.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If IO.File.Exists(strFile) Then Glyph = Image.FromFile(strFile)
        End Set
    End Property

End Class
