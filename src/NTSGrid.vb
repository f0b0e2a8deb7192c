' NTSGrid: the framework's grid.
Public Class NTSGrid
    Inherits DevExpress.XtraGrid.GridControl

End Class
