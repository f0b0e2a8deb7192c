' NTSBarMenuItem: an item of a toolbar menu; NTSIsCheckBox only keeps the designer's value.
Public Class NTSBarMenuItem
    Inherits DevExpress.XtraBars.BarButtonItem

    Public Overridable Property NTSIsCheckBox As Boolean

End Class
