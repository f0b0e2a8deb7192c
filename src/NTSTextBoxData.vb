' NTSTextBoxData: date edit box. NTSSetParam sets the caption used in messages and whether the date may
' be empty; text that isn't a date (or empty when not allowed) is refused. An empty box is a null date
' in the bound row.
Public Class NTSTextBoxData
    Inherits NTSTextBox

    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal bAccettaVuoto As Boolean)
        Me.oMenu = oMenu
        Me.strNomeCampo = strNomeCampo
        Me.bAccettaVuoto = bAccettaVuoto
    End Sub

    ' valore iniziale del designer
    Public Overridable Property TextData As Date
        Get
            Dim dtData As Date
            Date.TryParse(Text, dtData)
            Return dtData
        End Get
        Set(ByVal value As Date)
            Text = value.ToShortDateString
        End Set
    End Property

    Protected Overrides Function NTSConvalida(ByVal strTesto As String, ByRef strErr As String) As String
        If strTesto.Trim = "" Then
            If Not bAccettaVuoto Then strErr = "Il campo '" & NTSNomeCampo() & "' non può essere vuoto."
            Return ""
        End If
        Dim dtData As Date
        If Not Date.TryParse(strTesto, dtData) Then
            strErr = "Il campo '" & NTSNomeCampo() & "' deve contenere una data valida."
            Return strTesto
        End If
        Return dtData.ToShortDateString
    End Function

    Protected Overrides Function NTSDaDb(ByVal oValore As Object) As String
        If oValore Is Nothing OrElse IsDBNull(oValore) Then Return ""
        Return Convert.ToDateTime(oValore).ToShortDateString
    End Function

    Protected Overrides Function NTSADb(ByVal strTesto As String, ByVal tipo As Type) As Object
        If strTesto.Trim = "" Then Return DBNull.Value
        Return Date.Parse(strTesto)
    End Function

End Class
