' The business entity of the deferred invoices (FRMVEFDIN, FRMVEFDIN_F, FRMVEDTS1): opens, checks,
' totals, saves and deletes a document of the company database (CLN_DATA), in the window's data set
' (TESTMAG: the header, with the xx_ descriptions; ELENCODDT: the DDTs linked to it). A DDT is linked
' to its invoice by tm_tiporkfat, tm_annofat, tm_seriefat, tm_numfat; its lines are in MOVMAG.
' Messages to the window go through RemoteEvent: a ten-character name, ":", the payload ("§" between
' values).
Public Class CLEVEFDIN
  Inherits CLE__BASN

  Private oApp As CLE__APP
  Private strDittaCorrente As String = ""
  ' The company database and the window's data set.
  Private dsDB As DataSet
  Private dsShared As DataSet
  ' Header of the open document (TESTMAG of the window's data set); dttDDT its ELENCODDT.
  Public dttET As DataTable
  Private dttDDT As DataTable
  ' The VAT registers (LeggiRegistro): ri_tipo (V sales, A purchases), ri_numreg, ri_descr, ri_anno, ri_ultprot.
  Public dttRegistri As DataTable

  Public lContoCF As Integer
  Public bNew As Boolean
  Public bHasChanges As Boolean
  Public bDocNonModificabile As Boolean
  Public bInUnload As Boolean
  Public bNonValidare As Boolean
  Public strLastTiporkRegistroDoc As String = ""
  Public bStornaDDTResoForn As Boolean

  ' Sales and purchase options (LeggePevePeac).
  Public bConsentiModifCodPagaSc As Boolean
  Public bConsentiModifFlspinc As Boolean
  Public bGestPVR As Boolean
  Public bUsaKeyMag As Boolean
  Public bModDII As Boolean
  Public bCollega_MG_DI As Boolean
  Public Overridable Property ChiamaPnfa As Boolean
  ' VAT code of the expenses (OPZIONI).
  Private nCodivaSpese As Integer

  ' Coded header fields: column, its description column, its table (CLN_DATA.NomeTabella names).
  Private Shared ReadOnly arrCodificati(,) As String = { _
    {"tm_conto", "xx_conto", "ANAGRA"}, {"tm_contfatt", "xx_contfatt", "ANAGRA"}, {"tm_controp", "xx_controp", "TABCOVE"}, _
    {"tm_codstag", "xx_codstag", "TABSTAG"}, {"tm_tipobf", "xx_tipobf", "TABTIPB"}, {"tm_valuta", "xx_valuta", "TABVALU"}, _
    {"tm_codpaga", "xx_codpaga", "TABPAGA"}, {"tm_codpaga2", "xx_codpaga2", "TABPAGA"}, {"tm_commeca", "xx_commeca", "TABCOMM"}, _
    {"tm_codcfam", "xx_codcfam", "TABCFAM"}, {"tm_codcena", "xx_codcena", "TABCENA"}, {"tm_codbanc", "xx_codbanc", "TABBANC"}, _
    {"tm_vettor", "xx_vettor", "TABVETT"}, {"tm_vettor2", "xx_vettor2", "TABVETT"}, {"tm_magimp", "xx_magimp", "TABMAGA"}, _
    {"tm_magaz2", "xx_magaz2", "TABMAGA"}, {"tm_magaz", "xx_magaz", "TABMAGA"}, {"tm_codese", "xx_codese", "TABESEN"}, _
    {"tm_codagen", "xx_codagen", "TABAGEN"}, {"tm_codagen2", "xx_codagen2", "TABAGEN"}, {"tm_porto", "xx_porto", "TABPORT"}, _
    {"tm_coddest", "xx_coddest", "DESTDIV"}, {"tm_coddest2", "xx_coddest2", "DESTDIV"}, {"tm_caustra", "xx_caustra", "TABCAUS"}, _
    {"tm_causcap", "xx_causcap", "TABCAUS"}, {"tm_causale", "xx_causale", "TABCAUS"}, {"tm_codrsta", "xx_codrsta", "TABRSTA"}, _
    {"tm_codport", "xx_codport", "TABMTRA"}, {"tm_codntra", "xx_codntra", "TABNTRA"}}

  ' Header columns whose change recomputes the totals.
  Private Shared ReadOnly arrImporti() As String = {"tm_speacc", "tm_speaccv", "tm_speimb", "tm_speimbv", "tm_speinc", "tm_speincv", _
    "tm_bolli", "tm_bolliv", "tm_pagato", "tm_pagatov", "tm_abbuono", "tm_abbuonov", "tm_valuta", "tm_cambio", "tm_codese", _
    "tm_scont1", "tm_scont2", "tm_scopag"}

  ' Account defaults: header column, ANAGRA column.
  Private Shared ReadOnly arrDefaultConto(,) As String = { _
    {"tm_codpaga", "an_codpag"}, {"tm_abi", "an_abi"}, {"tm_cab", "an_cab"}, {"tm_codbanc", "an_codbanc"}, {"tm_codagen", "an_codage"}, _
    {"tm_valuta", "an_valuta"}, {"tm_coddest", "an_coddest"}, {"tm_vettor", "an_vettor"}, {"tm_codese", "an_codese"}, {"tm_listino", "an_listino"}}

  ' True while the entity itself writes the tables (no checks).
  Private bInterno As Boolean
  Private oValorePrec As Object

#Region "Init and options"

  Public Overridable Function Init(ByVal oApp As CLE__APP, ByVal oScript As Object, ByVal oCleComm As Object, ByVal strX As String, _
                                   ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
    Me.oApp = oApp
    Try
      strDittaCorrente = oApp.Ditta
      dsDB = CLN_DATA.ApriDatabase(strDittaCorrente)
      Return True
    Catch ex As Exception
      oApp.MsgBoxErr("Impossibile aprire l'archivio della ditta " & oApp.Ditta & ":" & vbCrLf & ex.Message)
      Return False
    End Try
  End Function

  ' Reads the sales and purchase options (table OPZIONI, one row).
  Public Overridable Function LeggePevePeac() As Boolean
    If dsDB.Tables("OPZIONI") Is Nothing OrElse dsDB.Tables("OPZIONI").Rows.Count = 0 Then
      oApp.MsgBoxErr("Mancano le opzioni di vendita e acquisto della ditta " & strDittaCorrente)
      Return False
    End If
    Dim dtrOpz As DataRow = dsDB.Tables("OPZIONI").Rows(0)
    bConsentiModifCodPagaSc = NTSCStr(dtrOpz("op_modcodpaga")) = "S"
    bConsentiModifFlspinc = NTSCStr(dtrOpz("op_modflspinc")) = "S"
    bGestPVR = NTSCStr(dtrOpz("op_gestpvr")) = "S"
    bUsaKeyMag = NTSCStr(dtrOpz("op_usakeymag")) = "S"
    bModDII = NTSCStr(dtrOpz("op_moddii")) = "S"
    bCollega_MG_DI = NTSCStr(dtrOpz("op_collegamgdi")) = "S"
    ChiamaPnfa = NTSCStr(dtrOpz("op_chiamapnfa")) = "S"
    nCodivaSpese = NTSCInt(dtrOpz("op_codivaspese"))
    Return True
  End Function

  ' Reads the VAT registers into dttRegistri.
  Public Overridable Function LeggiRegistro() As Boolean
    dttRegistri = dsDB.Tables("REGIVA")
    If dttRegistri Is Nothing OrElse dttRegistri.Rows.Count = 0 Then
      oApp.MsgBoxErr("Mancano i registri IVA della ditta " & strDittaCorrente)
      Return False
    End If
    Return True
  End Function

#End Region

#Region "Open, new, save"

  ' Fills ds with TESTMAG (the header of the document, with its descriptions) and ELENCODDT (its DDTs);
  ' no key (number 0) or no such document gives the empty tables.
  Public Overridable Function ApriDoc(ByVal strDitta As String, ByVal bNew As Boolean, ByVal strTipork As String, ByVal nAnno As Integer, _
                                      ByVal strSerie As String, ByVal lNumdoc As Integer, ByRef ds As DataSet) As Boolean
    Dim dtrDB As DataRow

    ApriTabelle(strDitta, ds)
    bInterno = True
    Try
      dttDDT.Rows.Clear()
      dttET.Rows.Clear()
      lContoCF = 0
      bDocNonModificabile = False
      dtrDB = Nothing
      If lNumdoc <> 0 Then dtrDB = TrovaDocumento(strTipork, nAnno, strSerie, lNumdoc)
      If dtrDB IsNot Nothing Then
        Dim dtr As DataRow = CopiaRiga(dtrDB, dttET)
        lContoCF = NTSCInt(dtr("tm_conto"))
        bDocNonModificabile = (NTSCStr(dtr("tm_flcont")) = "S")
        CompletaDescrizioni(dtr)
        For Each dtrT As DataRow In dsDB.Tables("TESTMAG").Rows
          If IsDDTDelDocumento(dtrT, dtr) Then CopiaRiga(dtrT, dttDDT)
        Next
      End If
      ds.AcceptChanges()
    Finally
      bInterno = False
    End Try
    Me.bNew = bNew And dtrDB Is Nothing
    bHasChanges = False
    Return True
  End Function

  ' A new document in the window's data set: the key, today's date, flags "N", domestic currency.
  Public Overridable Function NuovoDocumento(ByVal strDitta As String, ByVal strTipork As String, ByVal nAnno As Integer, _
                                             ByVal strSerie As String, ByVal lNumdoc As Integer) As Boolean
    ApriTabelle(strDitta, dsShared)
    If TrovaDocumento(strTipork, nAnno, strSerie, lNumdoc) IsNot Nothing Then
      oApp.MsgBoxErr("Il documento " & strTipork & " " & nAnno.ToString & "/" & strSerie & "/" & lNumdoc.ToString & " esiste già")
      Return False
    End If
    bInterno = True
    Try
      dttDDT.Rows.Clear()
      dttET.Rows.Clear()
      Dim dtr As DataRow = dttET.NewRow
      dtr("codditt") = strDittaCorrente
      dtr("tm_tipork") = strTipork
      dtr("tm_anno") = nAnno
      dtr("tm_serie") = strSerie
      dtr("tm_numdoc") = lNumdoc
      dtr("tm_datdoc") = Date.Today
      dtr("tm_valuta") = 0
      dtr("tm_cambio") = CambioValuta(0)
      dtr("tm_acuradi") = " "
      dttET.Rows.Add(dtr)
      CompletaDescrizioni(dtr)
      dsShared.AcceptChanges()
    Finally
      bInterno = False
    End Try
    lContoCF = 0
    bNew = True
    bHasChanges = False
    bDocNonModificabile = False
    Return True
  End Function

  ' "D" deletes the document and frees its DDTs; any other state saves it (and its DDT links).
  Public Overridable Function SalvaDocumento(ByVal strStato As String) As Boolean
    Dim dtr As DataRow
    Dim dtrDB As DataRow
    Dim bEraNuovo As Boolean = bNew

    If dttET Is Nothing OrElse dttET.Rows.Count = 0 Then Return False
    If bDocNonModificabile Then
      oApp.MsgBoxErr("Il documento è già stato contabilizzato: non può essere modificato né cancellato")
      Return False
    End If
    dtr = dttET.Rows(0)
    dtrDB = TrovaDocumento(NTSCStr(dtr("tm_tipork")), NTSCInt(dtr("tm_anno")), NTSCStr(dtr("tm_serie")), NTSCInt(dtr("tm_numdoc")))

    If strStato = "D" Then
      If dtrDB IsNot Nothing Then
        For Each dtrT As DataRow In dsDB.Tables("TESTMAG").Rows
          If IsDDTDelDocumento(dtrT, dtr) Then ImpostaFattura(dtrT, Nothing)
        Next
        dsDB.Tables("TESTMAG").Rows.Remove(dtrDB)
        CLN_DATA.SalvaDatabase(strDittaCorrente)
      End If
      bInterno = True
      Try
        dttDDT.Rows.Clear()
        dttET.Rows.Clear()
        dttET.DataSet.AcceptChanges()
      Finally
        bInterno = False
      End Try
      lContoCF = 0
      bNew = False
      bHasChanges = False
      Return True
    End If

    If NTSCInt(dtr("tm_conto")) = 0 Then
      oApp.MsgBoxErr("Indicare il cliente/fornitore del documento")
      Return False
    End If
    If NTSCDate(dtr("tm_datdoc")) = Date.MinValue Then
      oApp.MsgBoxErr("Indicare la data del documento")
      Return False
    End If
    If bNew AndAlso dtrDB IsNot Nothing Then
      oApp.MsgBoxErr("Il numero " & NTSCStr(dtr("tm_numdoc")) & " è già stato usato")
      Return False
    End If

    If dtrDB Is Nothing Then
      dtrDB = dsDB.Tables("TESTMAG").NewRow
      dsDB.Tables("TESTMAG").Rows.Add(dtrDB)
    End If
    For Each dtcT As DataColumn In dsDB.Tables("TESTMAG").Columns
      dtrDB(dtcT.ColumnName) = dtr(dtcT.ColumnName)
    Next
    If bNew Then AvanzaNumerazioni(dtr)

    ' DDT links: the DDTs no longer listed are freed, the listed ones point to this document
    For Each dtrT As DataRow In dsDB.Tables("TESTMAG").Rows
      If IsDDTDelDocumento(dtrT, dtr) AndAlso TrovaDDTElenco(dtrT) Is Nothing Then ImpostaFattura(dtrT, Nothing)
    Next
    For Each dtrD As DataRow In dttDDT.Rows
      Dim dtrDDT As DataRow = TrovaDocumento(NTSCStr(dtrD("tm_tipork")), NTSCInt(dtrD("tm_anno")), NTSCStr(dtrD("tm_serie")), NTSCInt(dtrD("tm_numdoc")))
      If dtrDDT IsNot Nothing Then ImpostaFattura(dtrDDT, dtr)
    Next
    CLN_DATA.SalvaDatabase(strDittaCorrente)

    bInterno = True
    Try
      dttET.DataSet.AcceptChanges()
    Finally
      bInterno = False
    End Try
    bNew = False
    bHasChanges = False
    If bEraNuovo Then
      ThrowRemoteEvent(New NTSEventArgs("ApriDocum.:" & NTSCStr(dtr("tm_tipork")) & "§" & NTSCStr(dtr("tm_anno")) & "§" & _
                                        NTSCStr(dtr("tm_serie")) & "§" & NTSCStr(dtr("tm_numdoc"))))
    End If
    Return True
  End Function

  ' The next free number of the numbering (register A, L, S..., series, year); 0 when it isn't set up.
  Public Overridable Function LegNuma(ByVal strRegistro As String, ByVal strSerie As String, ByVal nAnno As Integer) As Integer
    Dim dtrNum As DataRow = TrovaNumerazione(strRegistro, strSerie, nAnno)
    If dtrNum Is Nothing Then Return 0
    Return NTSCInt(dtrNum("nu_numero")) + 1
  End Function

  ' The query the PDF program reads the open document with, and its keys (the columns tipork, anno,
  ' serie, numero fill the formula's |tipork|, |anno|, |serie|, |numero|); the company and the keys
  ' are its parameters (ParametriStampaPdf).
  Public Overridable Function GetQueryStampaPdf() As String
    If dttET Is Nothing OrElse dttET.Rows.Count = 0 Then Return ""
    Return "SELECT testmag.tm_tipork AS tipork, testmag.tm_anno AS anno, testmag.tm_serie AS serie, testmag.tm_numdoc AS numero," & _
           " testmag.*, movmag.* FROM testmag" & _
           " INNER JOIN testmag AS ddt ON ddt.codditt = testmag.codditt AND ddt.tm_tiporkfat = testmag.tm_tipork AND ddt.tm_annofat = testmag.tm_anno" & _
           " AND ddt.tm_seriefat = testmag.tm_serie AND ddt.tm_numfat = testmag.tm_numdoc" & _
           " INNER JOIN movmag ON movmag.codditt = ddt.codditt AND movmag.mm_tipork = ddt.tm_tipork AND movmag.mm_anno = ddt.tm_anno" & _
           " AND movmag.mm_serie = ddt.tm_serie AND movmag.mm_numdoc = ddt.tm_numdoc" & _
           " WHERE testmag.codditt = @codditt AND testmag.tm_tipork = @tipork AND testmag.tm_anno = @anno AND testmag.tm_serie = @serie" & _
           " AND testmag.tm_numdoc = @numdoc" & _
           " AND movmag.mm_stasino <> 'N' AND movmag.mm_stasino <> 'B'" & _
           " ORDER BY ddt.tm_anno, ddt.tm_serie, ddt.tm_numdoc, movmag.mm_riga"
  End Function

  ' Adds the values of the parameters of GetQueryStampaPdf to the PDF program's parameters table
  ' (name, num, str, data).
  Public Overridable Sub ParametriStampaPdf(ByVal dttParam As DataTable)
    Dim dtr As DataRow = dttET.Rows(0)
    dttParam.Rows.Add("@codditt", Nothing, strDittaCorrente, Nothing)
    dttParam.Rows.Add("@tipork", Nothing, NTSCStr(dtr("tm_tipork")), Nothing)
    dttParam.Rows.Add("@anno", NTSCInt(dtr("tm_anno")), Nothing, Nothing)
    dttParam.Rows.Add("@serie", Nothing, NTSCStr(dtr("tm_serie")), Nothing)
    dttParam.Rows.Add("@numdoc", NTSCInt(dtr("tm_numdoc")), Nothing, Nothing)
  End Sub

#End Region

#Region "Totals"

  ' Totals of the document from the lines of its DDTs and the header's expenses: writes the header's
  ' totals and raises "AggTotali." (expenses, taxable, VAT, total, remaining, each followed by its
  ' value in currency, then the total quantity). The instalments are set again (one, of the whole
  ' total) when bRicalcolaScadenze or when they don't add up to the total (0 included).
  Public Overridable Sub CalcolaTotali(ByVal bRicalcolaScadenze As Boolean)
    Dim dtr As DataRow
    Dim nValuta As Integer
    Dim nDec As Integer = Decimali(0)
    Dim nDecV As Integer
    Dim dSpese, dSpesev, dImponib, dImponibv, dIva, dIvav, dTotale, dTotalev, dResiduo, dResiduov As Decimal
    Dim dSommaRate As Decimal = 0

    If dttET Is Nothing OrElse dttET.Rows.Count = 0 Then Return
    dtr = dttET.Rows(0)
    nValuta = NTSCInt(dtr("tm_valuta"))
    nDecV = Decimali(nValuta)

    dSpese = NTSCDec(dtr("tm_speacc")) + NTSCDec(dtr("tm_speimb")) + NTSCDec(dtr("tm_speinc")) + NTSCDec(dtr("tm_bolli"))
    dSpesev = NTSCDec(dtr("tm_speaccv")) + NTSCDec(dtr("tm_speimbv")) + NTSCDec(dtr("tm_speincv")) + NTSCDec(dtr("tm_bolliv"))
    For Each dtrIva As DataRow In CalcolaCastelletti().Rows
      dImponib += NTSCDec(dtrIva("imponibile"))
      dImponibv += NTSCDec(dtrIva("imponibilev"))
      dIva += NTSCDec(dtrIva("imposta"))
      dIvav += NTSCDec(dtrIva("impostav"))
    Next
    dTotale = dImponib + dIva
    dResiduo = dTotale - NTSCDec(dtr("tm_pagato")) - NTSCDec(dtr("tm_abbuono"))
    If nValuta <> 0 Then
      dTotalev = dImponibv + dIvav
      dResiduov = dTotalev - NTSCDec(dtr("tm_pagatov")) - NTSCDec(dtr("tm_abbuonov"))
    Else
      dSpesev = 0 : dImponibv = 0 : dIvav = 0
    End If

    bInterno = True
    Try
      ImpostaValore(dtr, "tm_totmerce", dImponib - dSpese)
      ImpostaValore(dtr, "tm_totmercev", dImponibv - dSpesev)
      ImpostaValore(dtr, "tm_totdoc", dTotale)
      ImpostaValore(dtr, "tm_totdocv", dTotalev)
      For k As Integer = 1 To 8
        dSommaRate += NTSCDec(dtr("tm_impsca_" & k.ToString))
      Next
      If bRicalcolaScadenze OrElse ArrDbl(dSommaRate, nDec) <> ArrDbl(dTotale, nDec) Then
        Dim nTipo As Integer = GetTipoPag(NTSCStr(dtr("tm_codpaga")))
        If nTipo = 0 Then nTipo = 3
        For k As Integer = 1 To 8
          ImpostaValore(dtr, "tm_tippaga_" & k.ToString, IIf(k = 1, nTipo, 0))
          ImpostaValore(dtr, "tm_datsca_" & k.ToString, IIf(k = 1, dtr("tm_datdoc"), DBNull.Value))
          ImpostaValore(dtr, "tm_impsca_" & k.ToString, IIf(k = 1, dTotale, 0D))
          ImpostaValore(dtr, "tm_impscav_" & k.ToString, IIf(k = 1, dTotalev, 0D))
        Next
      End If
    Finally
      bInterno = False
    End Try

    ThrowRemoteEvent(New NTSEventArgs("AggTotali.:" & String.Join("§", New String() { _
      Importo(dSpese, nDec), Importo(dSpesev, nDecV), Importo(dImponib, nDec), Importo(dImponibv, nDecV), _
      Importo(dIva, nDec), Importo(dIvav, nDecV), Importo(dTotale, nDec), Importo(dTotalev, nDecV), _
      Importo(dResiduo, nDec), Importo(dResiduov, nDecV), Importo(CalcolaSommaQtaDTTCollegati(dttDDT), 3)})))
  End Sub

  ' The VAT breakdown of the document: for each VAT code (the expenses under the options' code)
  ' the taxable and the VAT, also in currency; no VAT under a VAT exemption (tm_codese).
  Public Overridable Function CalcolaCastelletti() As DataTable
    Dim dttIva As New DataTable("CASTELLETTI")
    Dim dtr As DataRow
    Dim nValuta As Integer

    dttIva.Columns.Add("codiva", GetType(Integer))
    dttIva.Columns.Add("descr", GetType(String))
    dttIva.Columns.Add("aliquota", GetType(Decimal))
    dttIva.Columns.Add("imponibile", GetType(Decimal))
    dttIva.Columns.Add("imposta", GetType(Decimal))
    dttIva.Columns.Add("imponibilev", GetType(Decimal))
    dttIva.Columns.Add("impostav", GetType(Decimal))
    If dttET Is Nothing OrElse dttET.Rows.Count = 0 Then Return dttIva
    dtr = dttET.Rows(0)
    nValuta = NTSCInt(dtr("tm_valuta"))

    For Each dtrRiga As DataRow In RigheDDT(dttDDT)
      AggiungiCastelletto(dttIva, NTSCInt(dtrRiga("mm_codiva")), NTSCDec(dtrRiga("mm_valore")), NTSCDec(dtrRiga("mm_valorev")))
    Next
    ' The header discounts reduce the goods' taxable of each rate, one after the other
    For Each dtrIva As DataRow In dttIva.Rows
      For Each strSconto As String In New String() {"tm_scont1", "tm_scont2", "tm_scopag"}
        dtrIva("imponibile") = CDec(dtrIva("imponibile")) - ArrDbl(CDec(dtrIva("imponibile")) * NTSCDec(dtr(strSconto)) / 100, Decimali(0))
        dtrIva("imponibilev") = CDec(dtrIva("imponibilev")) - ArrDbl(CDec(dtrIva("imponibilev")) * NTSCDec(dtr(strSconto)) / 100, Decimali(nValuta))
      Next
    Next
    AggiungiCastelletto(dttIva, nCodivaSpese, _
      NTSCDec(dtr("tm_speacc")) + NTSCDec(dtr("tm_speimb")) + NTSCDec(dtr("tm_speinc")) + NTSCDec(dtr("tm_bolli")), _
      NTSCDec(dtr("tm_speaccv")) + NTSCDec(dtr("tm_speimbv")) + NTSCDec(dtr("tm_speincv")) + NTSCDec(dtr("tm_bolliv")))

    For Each dtrIva As DataRow In dttIva.Rows
      If NTSCInt(dtr("tm_codese")) <> 0 Then dtrIva("aliquota") = 0D
      dtrIva("imposta") = ArrDbl(CDec(dtrIva("imponibile")) * CDec(dtrIva("aliquota")) / 100, Decimali(0))
      If nValuta <> 0 Then
        dtrIva("impostav") = ArrDbl(CDec(dtrIva("imponibilev")) * CDec(dtrIva("aliquota")) / 100, Decimali(nValuta))
      Else
        dtrIva("imponibilev") = 0D
      End If
    Next
    dttIva.AcceptChanges()
    Return dttIva
  End Function

  ' The total quantity of the lines of the DDTs listed in dttDDTs.
  Public Overridable Function CalcolaSommaQtaDTTCollegati(ByVal dttDDTs As DataTable) As Decimal
    Dim dQta As Decimal = 0
    For Each dtrRiga As DataRow In RigheDDT(dttDDTs)
      dQta += NTSCDec(dtrRiga("mm_quant"))
    Next
    Return dQta
  End Function

  ' The domestic amount of an amount in the document's currency (amount / exchange rate).
  Public Overridable Function ConvImpValuta(ByVal dImportoV As Decimal) As Decimal
    If dttET Is Nothing OrElse dttET.Rows.Count = 0 Then Return 0
    Dim dCambio As Decimal = NTSCDec(dttET.Rows(0)("tm_cambio"))
    If dCambio = 0 Then Return 0
    Return ArrDbl(dImportoV / dCambio, Decimali(0))
  End Function

#End Region

#Region "DDT links"

  ' The DDTs of the account not yet invoiced (nor listed in ELENCODDT), to be linked.
  Public Overridable Function ElencoDDTDaFatturare() As DataTable
    Dim dttOut As DataTable = dsDB.Tables("TESTMAG").Clone
    Dim dtr As DataRow

    If dttET Is Nothing OrElse dttET.Rows.Count = 0 Then Return dttOut
    dtr = dttET.Rows(0)
    For Each dtrT As DataRow In dsDB.Tables("TESTMAG").Rows
      If NTSCStr(dtrT("tm_tipork")) = TipoDDT(NTSCStr(dtr("tm_tipork"))) AndAlso NTSCInt(dtrT("tm_conto")) = lContoCF AndAlso lContoCF <> 0 AndAlso _
         (NTSCInt(dtrT("tm_numfat")) = 0 OrElse IsDDTDelDocumento(dtrT, dtr)) AndAlso TrovaDDTElenco(dtrT) Is Nothing Then
        CopiaRiga(dtrT, dttOut)
      End If
    Next
    dttOut.AcceptChanges()
    Return dttOut
  End Function

  ' Links a DDT of the account, not invoiced, to the open document (saved with it).
  Public Overridable Function CollegaDDT(ByVal strTipork As String, ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer) As Boolean
    Dim dtrDDT As DataRow = Nothing

    For Each dtrT As DataRow In ElencoDDTDaFatturare().Rows
      If NTSCStr(dtrT("tm_tipork")) = strTipork AndAlso NTSCInt(dtrT("tm_anno")) = nAnno AndAlso NTSCStr(dtrT("tm_serie")) = strSerie AndAlso _
         NTSCInt(dtrT("tm_numdoc")) = lNumdoc Then dtrDDT = dtrT
    Next
    If dtrDDT Is Nothing Then
      oApp.MsgBoxErr("Il DDT " & nAnno.ToString & "/" & strSerie & "/" & lNumdoc.ToString & " non è tra quelli da fatturare del conto " & lContoCF.ToString)
      Return False
    End If
    CopiaRiga(dtrDDT, dttDDT)
    bHasChanges = True
    CalcolaTotali(False)
    Return True
  End Function

  ' Unlinks a DDT from the open document (saved with it).
  Public Overridable Function ScollegaDDT(ByVal strTipork As String, ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer) As Boolean
    For Each dtrT As DataRow In dttDDT.Rows
      If NTSCStr(dtrT("tm_tipork")) = strTipork AndAlso NTSCInt(dtrT("tm_anno")) = nAnno AndAlso NTSCStr(dtrT("tm_serie")) = strSerie AndAlso _
         NTSCInt(dtrT("tm_numdoc")) = lNumdoc Then
        dttDDT.Rows.Remove(dtrT)
        bHasChanges = True
        CalcolaTotali(False)
        Return True
      End If
    Next
    Return False
  End Function

#End Region

#Region "Codes"

  ' The payment's type (1 Tratta, 2 RiBa, 3 Rim.Diretta, 4 Contanti, 5 Accr.Bancario), 0 when unknown.
  Public Overridable Function GetTipoPag(ByVal strCodpaga As String) As Integer
    For Each dtrT As DataRow In dsDB.Tables("TABPAGA").Rows
      If NTSCInt(dtrT("tb_codpaga")) = NTSCInt(strCodpaga) Then Return NTSCInt(dtrT("tb_tipo"))
    Next
    Return 0
  End Function

  ' True for the issued document types, False for the received ones.
  Public Overridable Function IsDocumentoEmesso(ByVal strTipork As String) As Boolean
    Select Case strTipork
      Case "K", "(", "J", "L", "M"
        Return False
      Case Else
        Return True
    End Select
  End Function

#End Region

#Region "Header checks"

  Private Sub dttET_ColumnChanging(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    If bInterno OrElse bNonValidare Then Return
    oValorePrec = e.Row(e.Column)
    If NTSCStr(oValorePrec) = NTSCStr(e.ProposedValue) Then Return
    If Not ControllaCampo(e.Row, e.Column.ColumnName.ToLower, e.ProposedValue) Then e.ProposedValue = oValorePrec
  End Sub

  Private Sub dttET_ColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    Dim strCol As String = e.Column.ColumnName.ToLower
    Dim strDescr As String = ""

    If bInterno OrElse bNonValidare Then Return
    If NTSCStr(oValorePrec) = NTSCStr(e.ProposedValue) Then Return
    bHasChanges = True

    Select Case strCol
      Case "tm_conto"
        ImpostaConto(e.Row)
      Case "tm_valuta"
        e.Row("tm_cambio") = CambioValuta(NTSCInt(e.Row("tm_valuta")))
      Case "tm_speaccv", "tm_speimbv", "tm_speincv", "tm_bolliv", "tm_pagatov", "tm_abbuonov"
        ' In a foreign currency the amount in currency sets its domestic column at the document's rate
        If NTSCInt(e.Row("tm_valuta")) <> 0 Then ImpostaInterno(e.Row, strCol.Substring(0, strCol.Length - 1), ConvImpValuta(NTSCDec(e.Row(strCol))))
      Case "tm_codpaga"
        ThrowRemoteEvent(New NTSEventArgs("edDtPrimoP:" & IIf(GetTipoPag(NTSCStr(e.Row("tm_codpaga"))) = 4, "S", "N").ToString))
      Case "tm_abi", "tm_cab"
        TrovaDescr("TABABI", NTSCStr(e.Row("tm_abi")), strDescr)
        ImpostaInterno(e.Row, "tm_banc1", strDescr)
        ImpostaInterno(e.Row, "tm_banc2", "")
        For Each dtrT As DataRow In dsDB.Tables("TABCAB").Rows
          If NTSCInt(dtrT("tb_codabi")) = NTSCInt(e.Row("tm_abi")) AndAlso NTSCInt(dtrT("tb_codcab")) = NTSCInt(e.Row("tm_cab")) Then
            ImpostaInterno(e.Row, "tm_banc2", NTSCStr(dtrT("tb_descab")))
          End If
        Next
    End Select
    For i As Integer = 0 To arrCodificati.GetUpperBound(0)
      If arrCodificati(i, 0) = strCol AndAlso strCol <> "tm_conto" Then
        TrovaDescr(arrCodificati(i, 2), NTSCStr(e.Row(strCol)), strDescr)
        ImpostaInterno(e.Row, arrCodificati(i, 1), strDescr)
      End If
    Next
    If Array.IndexOf(arrImporti, strCol) >= 0 Then CalcolaTotali(False)
  End Sub

  ' Checks a new value of a header column: False (after a message) to refuse it.
  Private Function ControllaCampo(ByVal dtr As DataRow, ByVal strCol As String, ByVal oValore As Object) As Boolean
    Dim strDescr As String = ""

    If strCol = "tm_conto" Then
      If NTSCInt(oValore) = 0 Then Return True
      Dim dtrConto As DataRow = TrovaConto(NTSCInt(oValore))
      If dtrConto Is Nothing Then
        oApp.MsgBoxErr("Il conto " & NTSCStr(oValore) & " non esiste")
        Return False
      End If
      If IsDocumentoEmesso(NTSCStr(dtr("tm_tipork"))) AndAlso NTSCStr(dtrConto("an_tipo")) <> "C" Then
        oApp.MsgBoxErr("Il conto " & NTSCStr(oValore) & " non è un cliente")
        Return False
      End If
      If Not IsDocumentoEmesso(NTSCStr(dtr("tm_tipork"))) AndAlso NTSCStr(dtrConto("an_tipo")) <> "F" Then
        oApp.MsgBoxErr("Il conto " & NTSCStr(oValore) & " non è un fornitore")
        Return False
      End If
      Return True
    End If
    For i As Integer = 0 To arrCodificati.GetUpperBound(0)
      If arrCodificati(i, 0) = strCol Then
        If CodiceVuoto(strCol, oValore) Then Return True
        If TrovaDescr(arrCodificati(i, 2), NTSCStr(oValore), strDescr) Then Return True
        oApp.MsgBoxErr("Il codice " & NTSCStr(oValore).Trim & " non esiste nella tabella " & arrCodificati(i, 2))
        Return False
      End If
    Next
    Return True
  End Function

  ' A new account: its description, lContoCF, its defaults, its notes ("VNoteConto").
  Private Sub ImpostaConto(ByVal dtr As DataRow)
    Dim dtrConto As DataRow = TrovaConto(NTSCInt(dtr("tm_conto")))

    lContoCF = NTSCInt(dtr("tm_conto"))
    If dtrConto Is Nothing Then
      ImpostaInterno(dtr, "xx_conto", "")
      Return
    End If
    ImpostaInterno(dtr, "xx_conto", NTSCStr(dtrConto("an_descr1")))
    For i As Integer = 0 To arrDefaultConto.GetUpperBound(0)
      If NTSCInt(dtr(arrDefaultConto(i, 0))) <> NTSCInt(dtrConto(arrDefaultConto(i, 1))) Then
        dtr(arrDefaultConto(i, 0)) = NTSCInt(dtrConto(arrDefaultConto(i, 1)))
      End If
    Next
    If NTSCStr(dtrConto("an_note")).Trim <> "" Then
      ThrowRemoteEvent(New NTSEventArgs("VNoteConto:" & NTSCStr(dtrConto("an_note")).Replace("|", "/")))
    End If
  End Sub

  ' Every xx_ column of the header: the description of its code.
  Private Sub CompletaDescrizioni(ByVal dtr As DataRow)
    Dim strDescr As String = ""
    For i As Integer = 0 To arrCodificati.GetUpperBound(0)
      TrovaDescr(arrCodificati(i, 2), NTSCStr(dtr(arrCodificati(i, 0))), strDescr)
      ImpostaInterno(dtr, arrCodificati(i, 1), strDescr)
    Next
  End Sub

  Private Function CodiceVuoto(ByVal strCol As String, ByVal oValore As Object) As Boolean
    If strCol = "tm_valuta" Then Return False
    Return NTSCStr(oValore).Trim = "" OrElse NTSCStr(oValore).Trim = "0"
  End Function

  ' The description of a code of a table (NomeTabella names); False when the table doesn't hold it.
  Private Function TrovaDescr(ByVal strTabella As String, ByVal strCod As String, ByRef strDescr As String) As Boolean
    strDescr = ""
    If strTabella = "DESTDIV" Then
      For Each dtrT As DataRow In dsDB.Tables("DESTDIV").Rows
        If NTSCInt(dtrT("dd_conto")) = lContoCF AndAlso NTSCInt(dtrT("dd_coddest")) = NTSCInt(strCod) Then
          strDescr = NTSCStr(dtrT("dd_nomdest"))
          Return True
        End If
      Next
      Return False
    End If
    For Each dtrT As DataRow In CLN_DATA.ElencoCodici(strDittaCorrente, strTabella).Rows
      If NTSCStr(dtrT("cod")).Trim = strCod.Trim Then
        strDescr = NTSCStr(dtrT("descr"))
        Return True
      End If
    Next
    Return False
  End Function

#End Region

#Region "Helpers"

  ' The window's tables (made on first use from the database's TESTMAG, with the xx_ columns).
  Private Sub ApriTabelle(ByVal strDitta As String, ByRef ds As DataSet)
    If strDitta <> "" AndAlso strDitta <> strDittaCorrente Then strDittaCorrente = strDitta
    dsDB = CLN_DATA.ApriDatabase(strDittaCorrente)
    If ds Is Nothing Then ds = New DataSet
    If Not ds.Tables.Contains("TESTMAG") Then
      Dim dttT As DataTable = dsDB.Tables("TESTMAG").Clone
      For i As Integer = 0 To arrCodificati.GetUpperBound(0)
        dttT.Columns.Add(arrCodificati(i, 1), GetType(String)).DefaultValue = ""
      Next
      dttT.Columns.Add("xx_dianno", GetType(Integer)).DefaultValue = 0
      dttT.Columns.Add("xx_dinumero", GetType(Integer)).DefaultValue = 0
      ds.Tables.Add(dttT)
      AddHandler dttT.ColumnChanging, AddressOf dttET_ColumnChanging
      AddHandler dttT.ColumnChanged, AddressOf dttET_ColumnChanged
    End If
    If Not ds.Tables.Contains("ELENCODDT") Then
      Dim dttT As DataTable = dsDB.Tables("TESTMAG").Clone
      dttT.TableName = "ELENCODDT"
      ds.Tables.Add(dttT)
    End If
    dsShared = ds
    dttET = ds.Tables("TESTMAG")
    dttDDT = ds.Tables("ELENCODDT")
  End Sub

  ' Adds to dttA a copy of dtrDa (the columns they share; a null value leaves the column's default).
  Private Function CopiaRiga(ByVal dtrDa As DataRow, ByVal dttA As DataTable) As DataRow
    Dim dtr As DataRow = dttA.NewRow
    For Each dtcT As DataColumn In dtrDa.Table.Columns
      If dttA.Columns.Contains(dtcT.ColumnName) AndAlso Not IsDBNull(dtrDa(dtcT)) Then dtr(dtcT.ColumnName) = dtrDa(dtcT)
    Next
    dttA.Rows.Add(dtr)
    Return dtr
  End Function

  Private Function TrovaDocumento(ByVal strTipork As String, ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer) As DataRow
    For Each dtrT As DataRow In dsDB.Tables("TESTMAG").Rows
      If NTSCStr(dtrT("tm_tipork")) = strTipork AndAlso NTSCInt(dtrT("tm_anno")) = nAnno AndAlso NTSCStr(dtrT("tm_serie")) = strSerie AndAlso _
         NTSCInt(dtrT("tm_numdoc")) = lNumdoc Then Return dtrT
    Next
    Return Nothing
  End Function

  Private Function TrovaConto(ByVal lConto As Integer) As DataRow
    For Each dtrT As DataRow In dsDB.Tables("ANAGRA").Rows
      If NTSCInt(dtrT("an_conto")) = lConto Then Return dtrT
    Next
    Return Nothing
  End Function

  Private Function TrovaNumerazione(ByVal strRegistro As String, ByVal strSerie As String, ByVal nAnno As Integer) As DataRow
    For Each dtrT As DataRow In dsDB.Tables("NUMERAZ").Rows
      If NTSCStr(dtrT("nu_tipo")) = strRegistro AndAlso NTSCStr(dtrT("nu_serie")) = strSerie AndAlso NTSCInt(dtrT("nu_anno")) = nAnno Then Return dtrT
    Next
    Return Nothing
  End Function

  ' The row of ELENCODDT of a DDT, Nothing when it isn't listed.
  Private Function TrovaDDTElenco(ByVal dtrDDT As DataRow) As DataRow
    For Each dtrT As DataRow In dttDDT.Rows
      If NTSCStr(dtrT("tm_tipork")) = NTSCStr(dtrDDT("tm_tipork")) AndAlso NTSCInt(dtrT("tm_anno")) = NTSCInt(dtrDDT("tm_anno")) AndAlso _
         NTSCStr(dtrT("tm_serie")) = NTSCStr(dtrDDT("tm_serie")) AndAlso NTSCInt(dtrT("tm_numdoc")) = NTSCInt(dtrDDT("tm_numdoc")) Then Return dtrT
    Next
    Return Nothing
  End Function

  ' True when dtrDDT is linked to the document dtrDoc.
  Private Function IsDDTDelDocumento(ByVal dtrDDT As DataRow, ByVal dtrDoc As DataRow) As Boolean
    Return NTSCInt(dtrDDT("tm_numfat")) <> 0 AndAlso NTSCStr(dtrDDT("tm_tiporkfat")) = NTSCStr(dtrDoc("tm_tipork")) AndAlso _
           NTSCInt(dtrDDT("tm_annofat")) = NTSCInt(dtrDoc("tm_anno")) AndAlso NTSCStr(dtrDDT("tm_seriefat")) = NTSCStr(dtrDoc("tm_serie")) AndAlso _
           NTSCInt(dtrDDT("tm_numfat")) = NTSCInt(dtrDoc("tm_numdoc"))
  End Function

  ' Links the DDT to the document dtrDoc (Nothing frees it).
  Private Sub ImpostaFattura(ByVal dtrDDT As DataRow, ByVal dtrDoc As DataRow)
    If dtrDoc Is Nothing Then
      dtrDDT("tm_tiporkfat") = ""
      dtrDDT("tm_annofat") = 0
      dtrDDT("tm_seriefat") = ""
      dtrDDT("tm_numfat") = 0
    Else
      dtrDDT("tm_tiporkfat") = dtrDoc("tm_tipork")
      dtrDDT("tm_annofat") = dtrDoc("tm_anno")
      dtrDDT("tm_seriefat") = dtrDoc("tm_serie")
      dtrDDT("tm_numfat") = dtrDoc("tm_numdoc")
    End If
  End Sub

  ' A new document moves on its numbering and, for a received one, the protocol of its VAT register.
  Private Sub AvanzaNumerazioni(ByVal dtr As DataRow)
    Dim dtrNum As DataRow = TrovaNumerazione(RegistroNumerazione(NTSCStr(dtr("tm_tipork"))), NTSCStr(dtr("tm_serie")), NTSCInt(dtr("tm_anno")))
    If dtrNum IsNot Nothing AndAlso NTSCInt(dtrNum("nu_numero")) < NTSCInt(dtr("tm_numdoc")) Then dtrNum("nu_numero") = NTSCInt(dtr("tm_numdoc"))
    If NTSCInt(dtr("tm_numprot")) = 0 Then Return
    For Each dtrT As DataRow In dsDB.Tables("REGIVA").Rows
      If NTSCInt(dtrT("ri_numreg")) = NTSCInt(dtr("tm_nregiva")) AndAlso NTSCInt(dtrT("ri_anno")) = NTSCInt(dtr("tm_anno")) AndAlso _
         NTSCInt(dtrT("ri_ultprot")) < NTSCInt(dtr("tm_numprot")) Then dtrT("ri_ultprot") = NTSCInt(dtr("tm_numprot"))
    Next
  End Sub

  ' The numbering register of a document type: D and £ A, K and ( L, P S.
  Private Function RegistroNumerazione(ByVal strTipork As String) As String
    Select Case strTipork
      Case "D", "£" : Return "A"
      Case "K", "(" : Return "L"
      Case "P" : Return "S"
      Case Else : Return strTipork
    End Select
  End Function

  ' The type of the DDTs an invoice is built from: B issued, M received.
  Private Function TipoDDT(ByVal strTipork As String) As String
    Return IIf(IsDocumentoEmesso(strTipork), "B", "M").ToString
  End Function

  ' The lines (MOVMAG) of the DDTs listed in dttDDTs.
  Private Function RigheDDT(ByVal dttDDTs As DataTable) As List(Of DataRow)
    Dim lstRighe As New List(Of DataRow)
    If dttDDTs Is Nothing Then Return lstRighe
    For Each dtrD As DataRow In dttDDTs.Rows
      For Each dtrT As DataRow In dsDB.Tables("MOVMAG").Rows
        If NTSCStr(dtrT("mm_tipork")) = NTSCStr(dtrD("tm_tipork")) AndAlso NTSCInt(dtrT("mm_anno")) = NTSCInt(dtrD("tm_anno")) AndAlso _
           NTSCStr(dtrT("mm_serie")) = NTSCStr(dtrD("tm_serie")) AndAlso NTSCInt(dtrT("mm_numdoc")) = NTSCInt(dtrD("tm_numdoc")) Then lstRighe.Add(dtrT)
      Next
    Next
    Return lstRighe
  End Function

  Private Sub AggiungiCastelletto(ByVal dttIva As DataTable, ByVal nCodiva As Integer, ByVal dImporto As Decimal, ByVal dImportov As Decimal)
    If dImporto = 0 AndAlso dImportov = 0 Then Return
    For Each dtrIva As DataRow In dttIva.Rows
      If CInt(dtrIva("codiva")) = nCodiva Then
        dtrIva("imponibile") = CDec(dtrIva("imponibile")) + dImporto
        dtrIva("imponibilev") = CDec(dtrIva("imponibilev")) + dImportov
        Return
      End If
    Next
    Dim strDescr As String = ""
    Dim dAliquota As Decimal = 0
    For Each dtrT As DataRow In dsDB.Tables("TABCIVA").Rows
      If NTSCInt(dtrT("tb_codciva")) = nCodiva Then
        strDescr = NTSCStr(dtrT("tb_desciva"))
        dAliquota = NTSCDec(dtrT("tb_aliq"))
      End If
    Next
    dttIva.Rows.Add(nCodiva, strDescr, dAliquota, dImporto, 0D, dImportov, 0D)
  End Sub

  Private Function Decimali(ByVal nValuta As Integer) As Integer
    For Each dtrT As DataRow In dsDB.Tables("TABVALU").Rows
      If NTSCInt(dtrT("tb_codvalu")) = nValuta Then Return NTSCInt(dtrT("tb_ndec"))
    Next
    Return 2
  End Function

  Private Function CambioValuta(ByVal nValuta As Integer) As Decimal
    For Each dtrT As DataRow In dsDB.Tables("TABVALU").Rows
      If NTSCInt(dtrT("tb_codvalu")) = nValuta Then Return NTSCDec(dtrT("tb_cambio"))
    Next
    Return 1
  End Function

  ' An amount as the window's fields take it: no thousands separator, nDec decimals.
  Private Function Importo(ByVal dValore As Decimal, ByVal nDec As Integer) As String
    Return ArrDbl(dValore, nDec).ToString("F" & nDec.ToString)
  End Function

  Private Sub ImpostaValore(ByVal dtr As DataRow, ByVal strCol As String, ByVal oValore As Object)
    If Not dtr(strCol).Equals(oValore) Then dtr(strCol) = oValore
  End Sub

  ' Writes a column without the checks.
  Private Sub ImpostaInterno(ByVal dtr As DataRow, ByVal strCol As String, ByVal oValore As Object)
    Dim bPrec As Boolean = bInterno
    bInterno = True
    Try
      ImpostaValore(dtr, strCol, oValore)
    Finally
      bInterno = bPrec
    End Try
  End Sub

#End Region

End Class
