' Stand-in for the DevExpress library: holds only what this program calls.
' Options of a GridView: only keep the designer's values.
Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsNavigation

        Public Property EnterMoveNextColumn As Boolean
        Public Property UseTabKey As Boolean = True

    End Class

End Namespace
