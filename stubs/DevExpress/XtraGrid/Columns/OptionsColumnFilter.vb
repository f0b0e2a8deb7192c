' Stand-in for the DevExpress library: holds only what this program calls.
' Options of a GridColumn: only keeps the designer's value.
Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumnFilter

        Public Property AllowFilter As Boolean = True

    End Class

End Namespace
