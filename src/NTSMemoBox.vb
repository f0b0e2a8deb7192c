' NTSMemoBox: the framework's multi-line text box; NTSDbField names the column it shows, and a text
' changed goes into the bound row when the box is left.
Public Class NTSMemoBox
    Inherits DevExpress.XtraEditors.MemoEdit

    Public Overridable Property NTSDbField As String = ""
    Public Overridable Property strNomeCampo As String = ""

    Protected oMenu As CLE__MENU
    Private strOldValue As String = ""

    ' nMaxLen 0: nessun limite
    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal nMaxLen As Integer)
        Me.oMenu = oMenu
        Me.strNomeCampo = strNomeCampo
        Properties.MaxLength = nMaxLen
    End Sub

    Public Overridable Sub NTSAddBinding(ByVal oSource As BindingSource)
        DataBindings.Clear()
        If NTSDbField = "" Then Return
        Dim oBind As New Binding("Text", oSource, NTSDbField.Substring(NTSDbField.IndexOf("."c) + 1), True, DataSourceUpdateMode.Never)
        oBind.NullValue = ""
        DataBindings.Add(oBind)
    End Sub

    Public Overridable Sub NTSClearBinding()
        DataBindings.Clear()
    End Sub

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        strOldValue = Text
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        NTSConferma()
        MyBase.OnValidating(e)
    End Sub

    ' il testo cambiato va nella riga legata
    Public Overridable Sub NTSConferma()
        If Text = strOldValue Then Return
        For Each oBind As Binding In DataBindings
            oBind.WriteValue()
        Next
        strOldValue = Text
    End Sub

End Class
