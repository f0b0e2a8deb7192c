' NTSButton: the framework's push button; ImageText and NTSContextMenu only keep the designer's values.
Public Class NTSButton
    Inherits DevExpress.XtraEditors.SimpleButton

    Public Overridable Property ImageText As String = ""
    Public Overridable Property NTSContextMenu As ContextMenuStrip

End Class
