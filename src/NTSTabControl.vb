' NTSTabControl: the framework's tab control.
Public Class NTSTabControl
    Inherits DevExpress.XtraTab.XtraTabControl

End Class
