' Stand-in for the DevExpress library: holds only what this program calls.
' Options of a GridView: only keep the designer's values.
Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsCustomization

        Public Property AllowRowSizing As Boolean

    End Class

End Namespace
