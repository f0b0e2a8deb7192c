' NTSTextBoxStr: text edit box; NTSSetParam sets the caption used in messages and the maximum length.
Public Class NTSTextBoxStr
    Inherits NTSTextBox

    ' bAccettaVuoto: il campo può restare vuoto
    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal nMaxLen As Integer, Optional ByVal bAccettaVuoto As Boolean = True)
        Me.oMenu = oMenu
        Me.strNomeCampo = strNomeCampo
        Me.nMaxLen = nMaxLen
        Me.bAccettaVuoto = bAccettaVuoto
        Properties.MaxLength = nMaxLen
    End Sub

    ' valore iniziale del designer
    Public Overridable Property TextStr As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property

End Class
