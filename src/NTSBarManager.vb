' NTSBarManager: the framework's toolbar manager.
Public Class NTSBarManager
    Inherits DevExpress.XtraBars.BarManager

End Class
