' NTSLabel: the framework's label; NTSDbField names the column it shows ("testmag.xx_conto").
Public Class NTSLabel
    Inherits DevExpress.XtraEditors.LabelControl

    Public Overridable Property NTSDbField As String = ""
    Public Overridable Property Tooltip As String = ""

    Public Overridable Sub NTSAddBinding(ByVal oSource As BindingSource)
        DataBindings.Clear()
        If NTSDbField = "" Then Return
        ' The column is the part after the first dot ("testmag.xx_conto" gives "xx_conto"), or the
        ' whole name when there is no dot (IndexOf gives -1); Never means the label never writes
        ' to the row.
        Dim oBind As New Binding("Text", oSource, NTSDbField.Substring(NTSDbField.IndexOf("."c) + 1), True, DataSourceUpdateMode.Never)
        oBind.NullValue = ""
        DataBindings.Add(oBind)
    End Sub

    Public Overridable Sub NTSClearBinding()
        DataBindings.Clear()
    End Sub

End Class
