' Stand-in for the DevExpress library: holds only what this program calls.
' Options of a GridView: NewItemRowPosition tells whether a new row can be added; the rest is kept.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView

        Public Property ColumnAutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Public Property ShowFilterPanelMode As ShowFilterPanelMode = ShowFilterPanelMode.Default
        Public Property ShowGroupPanel As Boolean = True

    End Class

End Namespace
