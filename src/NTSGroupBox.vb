' NTSGroupBox: the framework's framed group of controls.
Public Class NTSGroupBox
    Inherits DevExpress.XtraEditors.GroupControl

End Class
