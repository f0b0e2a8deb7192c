' Stand-in for the DevExpress library: holds only what this program calls.
' Options of a GridColumn: whether a click on its header sorts the rows.
Imports DevExpress.Utils

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn

        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default

    End Class

End Namespace
