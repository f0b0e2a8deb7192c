' NTSPanel: the framework's panel; NTSActiveTrasparency only keeps the designer's value.
Public Class NTSPanel
    Inherits DevExpress.XtraEditors.PanelControl

    Public Overridable Property NTSActiveTrasparency As Boolean

End Class
