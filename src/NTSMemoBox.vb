' NTSMemoBox: the framework's multi-line text box; NTSDbField names the column it shows.
Public Class NTSMemoBox
    Inherits DevExpress.XtraEditors.MemoEdit

    Public Overridable Property NTSDbField As String = ""
    Public Overridable Property strNomeCampo As String = ""

    Protected oMenu As CLE__MENU

    ' nMaxLen 0: nessun limite
    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal nMaxLen As Integer)
        Me.oMenu = oMenu
        Me.strNomeCampo = strNomeCampo
        Properties.MaxLength = nMaxLen
    End Sub

    Public Overridable Sub NTSAddBinding(ByVal oSource As BindingSource)
        DataBindings.Clear()
        If NTSDbField = "" Then Return
        Dim oBind As New Binding("Text", oSource, NTSDbField.Substring(NTSDbField.IndexOf("."c) + 1), True)
        oBind.NullValue = ""
        DataBindings.Add(oBind)
    End Sub

    Public Overridable Sub NTSClearBinding()
        DataBindings.Clear()
    End Sub

End Class
