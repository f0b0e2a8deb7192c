' NTSTextBox: the framework's edit box, base of NTSTextBoxNum, NTSTextBoxStr and NTSTextBoxData.
' A value typed (or set with NTSTextDB) is checked when the field is left: a refused value is shown
' with a message naming the field (oMenu.App.MsgBoxErr) and the old value comes back; an accepted one
' goes into the bound row, then Validated and, when it differs from NTSOldValue, ValidatedAndChanged.
' A coded field (NTSTabe <> 0) where a description is typed takes the code of the only row that the
' form's NTSGetDataAutocompletamento finds for it.
Public Class NTSTextBox
    Inherits DevExpress.XtraEditors.ButtonEdit

    Public Event ValidatedAndChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Overridable Property NTSDbField As String = ""
    Public Overridable Property NTSOldValue As String = ""
    Public Overridable Property NTSForzaVisZoom As Boolean
    Public Overridable Property NTSTabe As Integer
    Public Overridable Property strNomeCampo As String = ""
    Public Overridable Property nMaxLen As Integer

    Protected oMenu As CLE__MENU
    Protected bAccettaVuoto As Boolean = True

    ' codice tabella dei codici (zoom, decodifica); bAccettaVuoto: il campo può restare vuoto
    Public Overridable Sub NTSSetParamTabe(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal nTabe As Integer, Optional ByVal bAccettaVuoto As Boolean = True)
        Me.oMenu = oMenu
        Me.strNomeCampo = strNomeCampo
        Me.NTSTabe = nTabe
        Me.bAccettaVuoto = bAccettaVuoto
    End Sub

    ' il valore come digitato e confermato: lo prende la riga legata, poi Validated e ValidatedAndChanged
    Public Overridable Property NTSTextDB As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            If Not ContainsFocus Then NTSOldValue = Text
            Text = value
            NTSConferma()
            OnValidated(EventArgs.Empty)
        End Set
    End Property

    ' lega il controllo alla colonna dopo il punto di NTSDbField ("testmag.tm_conto")
    Public Overridable Sub NTSAddBinding(ByVal oSource As BindingSource)
        DataBindings.Clear()
        If NTSDbField = "" Then Return
        ' Mono attiva un binding solo su un controllo con handle: così NTSTextDB arriva alla riga anche
        ' prima che la pagina del controllo sia mostrata
        If Not IsHandleCreated Then CreateHandle()
        Dim oBind As New Binding("Text", oSource, NTSDbField.Substring(NTSDbField.IndexOf("."c) + 1), True, DataSourceUpdateMode.Never)
        AddHandler oBind.Format, AddressOf BindingFormat
        AddHandler oBind.Parse, AddressOf BindingParse
        DataBindings.Add(oBind)
    End Sub

    Public Overridable Sub NTSClearBinding()
        DataBindings.Clear()
    End Sub

    ' testo mostrato per un valore della colonna
    Protected Overridable Function NTSDaDb(ByVal oValore As Object) As String
        Return Convert.ToString(oValore)
    End Function

    ' valore della colonna (di tipo tipo) per il testo confermato
    Protected Overridable Function NTSADb(ByVal strTesto As String, ByVal tipo As Type) As Object
        Return strTesto
    End Function

    ' testo accettato (normalizzato) oppure strErr con il motivo del rifiuto
    Protected Overridable Function NTSConvalida(ByVal strTesto As String, ByRef strErr As String) As String
        Return strTesto
    End Function

    ' vero quando il testo è una descrizione al posto di un codice
    Protected Overridable Function NTSIsDescrizione(ByVal strTesto As String) As Boolean
        Return False
    End Function

    Protected Function NTSNomeCampo() As String
        If strNomeCampo <> "" Then Return strNomeCampo
        Return Name
    End Function

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        NTSOldValue = Text
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        NTSConferma()
        MyBase.OnValidating(e)
    End Sub

    Protected Overrides Sub OnValidated(ByVal e As EventArgs)
        MyBase.OnValidated(e)
        If Text <> NTSOldValue Then
            NTSOldValue = Text
            RaiseEvent ValidatedAndChanged(Me, EventArgs.Empty)
        End If
    End Sub

    ' controlla il testo cambiato: rifiutato torna il vecchio valore, accettato va nella riga legata
    Protected Overridable Sub NTSConferma()
        If Text = NTSOldValue Then Return
        If NTSTabe <> 0 AndAlso NTSIsDescrizione(Text) Then NTSAutocompleta()
        Dim strErr As String = ""
        Dim strTesto As String = NTSConvalida(Text, strErr)
        If strErr <> "" Then
            If oMenu IsNot Nothing Then oMenu.App.MsgBoxErr(strErr)
            strTesto = NTSOldValue
        End If
        Text = strTesto
        If Text <> NTSOldValue Then
            For Each oBind As Binding In DataBindings
                oBind.WriteValue()
                ' la riga può aver cambiato anche altre colonne (decodifiche): tutti i controlli legati le mostrano
                If TypeOf oBind.BindingManagerBase Is CurrencyManager Then CType(oBind.BindingManagerBase, CurrencyManager).Refresh()
            Next
        End If
    End Sub

    ' una descrizione al posto del codice: se la form trova una sola riga ne prende il "cod"
    Protected Overridable Sub NTSAutocompleta()
        Dim oForm As FRM__CHIL = TryCast(FindForm(), FRM__CHIL)
        If oForm Is Nothing Then Return
        Dim dsOut As DataSet = Nothing
        oForm.NTSGetDataAutocompletamento(CLN_DATA.NomeTabella(NTSTabe), Text, False, dsOut)
        If dsOut IsNot Nothing AndAlso dsOut.Tables.Count > 0 AndAlso dsOut.Tables(0).Rows.Count = 1 Then
            Text = dsOut.Tables(0).Rows(0)("cod").ToString
        End If
    End Sub

    Private Sub BindingFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = NTSDaDb(e.Value)
    End Sub

    Private Sub BindingParse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = NTSADb(Convert.ToString(e.Value), e.DesiredType)
    End Sub

End Class
