' Stand-in for the DevExpress library: holds only what this program calls.
' Options of a GridView: whether its cells can be changed.
Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsBehavior

        Public Property Editable As Boolean = True

    End Class

End Namespace
