' The entity CLEVEFDIN and the company database (CLN_DATA, the seed), reached through the window as
' the program reaches them, and the zoom lists (NTSZOOM) the window opens on them.
Public Class CLEVEFDINTest

  ' Without a readable database, sales options or VAT registers a window says so and doesn't stay open,
  ' nor does it replace the last document the user had (the recent key of the settings).
  <Fact>
  Public Sub SenzaArchivioOpzioniORegistriLaFinestraNonResta()
    Dim strRecente As String = NuovoMenu().GetSettingBus("BNVEFDIN", "Recent", ".", "LastAnnoDoc", "", " ", "?")
    Dim nAperte As Integer = Application.OpenForms.OfType(Of Form).Count(Function(f) f.Visible)
    Dim lstErrori As New List(Of String)
    For Each strGuasto As String In {"archivio", "OPZIONI", "REGIVA"}
      Dim oMenu As CLE__MENU = NuovoMenu()
      If strGuasto = "archivio" Then
        IO.File.WriteAllText(IO.Path.Combine(CLN_DATA.DirDati(), oMenu.App.Ditta & ".xml"), "<DATI>")
      Else
        CLN_DATA.ApriDatabase(oMenu.App.Ditta).Tables(strGuasto).Rows.Clear()
      End If
      oMenu.RunChild("SytaVan", If(strGuasto = "REGIVA", "FRMVEFDIN_F", "FRMVEFDIN"), "", oMenu.App.Ditta, "", "", Nothing, "", False, True)
      Attendi()
      lstErrori.AddRange(CType(oMenu.App, APPTEST).Errori.ConvertAll(Function(s) s.Replace(oMenu.App.Ditta, "#").Split(CChar(vbCr))(0)))
    Next
    Assert.Equal(nAperte, Application.OpenForms.OfType(Of Form).Count(Function(f) f.Visible))
    Assert.Equal({"E:Impossibile aprire l'archivio della ditta #:", "E:Mancano le opzioni di vendita e acquisto della ditta #", _
                  "E:Mancano i registri IVA della ditta #"}, lstErrori)
    Assert.Equal(strRecente, NuovoMenu().GetSettingBus("BNVEFDIN", "Recent", ".", "LastAnnoDoc", "", " ", "?"))
  End Sub

  ' A number already used is refused; a year without numbering can't have a new document (and with no
  ' document there is no query for the PDF).
  <Fact>
  Public Sub NuovoRifiutaUnNumeroUsatoEUnAnnoSenzaNumerazione()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.edAnnoDoc.Text = "2026"
      frm.edNumDoc.Text = "1"
      frm.tlbNuovo.PerformClick()
      Assert.False(frm.tsFdin.Visible)
      frm.edAnnoDoc.Text = "2028"
      frm.edNumDoc.Text = "0"
      frm.tlbNuovo.PerformClick()
      Assert.False(frm.tsFdin.Visible)
      Assert.Equal("", frm.oCleFdin.GetQueryStampaPdf())
      Assert.Equal({"E:Il documento D 2026/ /1 esiste già", _
                    "E:Prima di creare un nuovo documento è necessario attivare la numerazione del documento"}, CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' An issued invoice takes a customer, a received one (K) a supplier: else a message and the old value.
  ' A received invoice saved moves its numbering (register L) and its VAT register's protocol on.
  <Fact>
  Public Sub IlContoDeveEssereClienteOFornitoreSecondoIlTipo()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.edAnnoDoc.Text = "2026"
      frm.tlbNuovo.PerformClick()
      frm.edTm_conto.NTSTextDB = "2001"
      Assert.Equal("0", frm.edTm_conto.Text)
      frm.tlbRipristina.PerformClick()
      frm.cbTipoDoc.SelectedValue = "K"
      frm.tlbNuovo.PerformClick()
      frm.edTm_conto.NTSTextDB = "1002"
      Assert.Equal("0", frm.edTm_conto.Text)
      frm.edTm_conto.NTSTextDB = "2001"
      Assert.Equal("Verdi Componenti S.r.l.", frm.lbXx_conto.Text)
      Assert.Equal(2001, frm.oCleFdin.lContoCF)
      frm.tlbSalva.PerformClick()
      Dim ds As DataSet = DatabaseSalvato(oMenu)
      Assert.Equal(1, CInt(ds.Tables("NUMERAZ").Select("nu_tipo = 'L' AND nu_anno = 2026")(0)("nu_numero")))
      Assert.Equal(1, CInt(ds.Tables("REGIVA").Select("ri_numreg = 2 AND ri_anno = 2026")(0)("ri_ultprot")))
      Assert.Equal({"E:Il conto 2001 non è un cliente", "E:Il conto 1002 non è un fornitore"}, CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' A known account brings its description and defaults, and its notes in the message window.
  <Fact>
  Public Sub IlContoPortaIDefaultELeNote()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Dim strNote As String = ""
    Try
      frm.edAnnoDoc.Text = "2026"
      frm.tlbNuovo.PerformClick()
      AlProssimo(Of FRM__MSG2)(Sub(f)
                                 strNote = f.Text & "|" & f.edMess.Text
                                 f.cmdOk.PerformClick()
                               End Sub)
      frm.edTm_conto.NTSTextDB = "1001"
      Assert.Equal("NOTE RELATIVE AL CONTO 1001|Consegne solo al mattino (8-12). Telefonare al magazzino prima della consegna.", strNote)
      Assert.Equal("Rossi Arredamenti S.r.l.", frm.lbXx_conto.Text)
      Assert.Equal({"2", "1", "3069", "1600", "1", "1", "1"}, {frm.edTm_codpaga.Text, frm.edTm_codbanc.Text, frm.edTm_abi.Text, frm.edTm_cab.Text, _
                                                              frm.edtm_codagen.Text, frm.edTm_coddest.Text, frm.edTm_vettor.Text})
      Assert.Equal("Rossi Arredamenti - Deposito di Monza", frm.lbXx_coddest.Text)
      Assert.Equal("Intesa Sanpaolo|Milano - Sede", frm.edTm_banc1.Text & "|" & frm.edTm_banc2.Text)
      Assert.True(frm.oCleFdin.bHasChanges)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' A code its table doesn't hold is refused; a VAT exemption takes the VAT off the totals; what is
  ' collected comes off what remains.
  <Fact>
  Public Sub CodiceSconosciutoRifiutatoEsenzioneEIncassato()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.edTm_codpaga.NTSTextDB = "99"
      Assert.Equal("2", frm.edTm_codpaga.Text)
      Assert.Equal("RiBa 30 gg data fattura fine mese", frm.lbXx_codpaga.Text)
      frm.edTm_codese.NTSTextDB = "1"
      Assert.Equal("Non imponibile art. 8 c.1 lett. a DPR 633/72", frm.lbXx_codese.Text)
      frm.edTm_pagato.NTSTextDB = "100"
      Assert.Equal({1326D, 0D, 1326D, 1226D}, Importi(frm.edTotImponib, frm.edTotIva, frm.edTotale, frm.edResiduo))
      Assert.Equal({"E:Il codice 99 non esiste nella tabella TABPAGA"}, CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The header discounts (the seed's invoice has 5%) reduce the goods of each VAT rate one after the
  ' other, before the VAT; the expenses stay as they are.
  <Fact>
  Public Sub GliScontiDiTestataRiduconoLaMerceDiOgniAliquota()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.edTm_scopag.NTSTextDB = "10"
      Assert.Equal({1179.9D, 15D, 1194.9D, 250.57D, 1445.47D}, Importi(frm.edTm_totmerce, frm.edTotSpese, frm.edTotImponib, frm.edTotIva, frm.edTotale))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' In a foreign currency the totals come also in that currency, and amounts convert at its rate.
  <Fact>
  Public Sub InValutaTotaliInValutaEConversioneArrotondata()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.edTm_speaccv.NTSTextDB = "10"
      Assert.Equal(0D, Importi(frm.edTotSpesev)(0))
      frm.edTm_valuta.NTSTextDB = "1"
      Assert.Equal("Franco svizzero", frm.lbXx_valuta.Text)
      Assert.Equal(0.94D, CLN__STD.NTSCDec(frm.oCleFdin.dttET.Rows(0)("tm_cambio")))
      Assert.Equal({10D, 10D, 2.2D, 12.2D, 12.2D}, Importi(frm.edTotSpesev, frm.edTotImponibv, frm.edTotIvav, frm.edTotalev, frm.edResiduov))
      Assert.Equal(1.01D, frm.oCleFdin.ConvImpValuta(0.9447D))
      frm.edTm_speaccv.NTSTextDB = "47"                                  ' the amounts in EUR follow at the rate
      frm.edTm_pagatov.NTSTextDB = "9.4"
      Assert.Equal({50D, 10D, 50D}, Importi(frm.edTm_speacc, frm.edTm_pagato, frm.edTotSpese))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' A document posted to the accounts can't be saved nor deleted; one without an account isn't saved.
  <Fact>
  Public Sub NonSalvaUnContabilizzatoNeUnoSenzaConto()
    Dim oMenu As CLE__MENU = NuovoMenu()
    CLN_DATA.ApriDatabase(oMenu.App.Ditta).Tables("TESTMAG").Select("tm_tipork = 'D'")(0)("tm_flcont") = "S"
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Assert.False(frm.tlbSalva.Enabled Or frm.tlbCancella.Enabled)
      Assert.False(frm.oCleFdin.SalvaDocumento("D"))
      frm.tlbRipristina.PerformClick()
      frm.edNumDoc.Text = "0"
      frm.tlbNuovo.PerformClick()
      frm.tlbSalva.PerformClick()
      Assert.True(frm.oCleFdin.bNew)
      Assert.Equal(1, DatabaseSalvato(oMenu).Tables("TESTMAG").Select("tm_tipork = 'D'").Length)
      Assert.Equal({"E:Il documento è già stato contabilizzato: non può essere modificato né cancellato", _
                    "E:Indicare il cliente/fornitore del documento"}, CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The documents' zoom, from the key of the window, opens the one chosen.
  <Fact>
  Public Sub LoZoomDeiDocumentiApreQuelloScelto()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Dim lstCodici As New List(Of String)
    Try
      frm.edAnnoDoc.Text = "2026"
      frm.edNumDoc.Focus()
      Scegli("1", lstCodici)
      frm.tlbZoom.PerformClick()
      Assert.Equal({"1"}, lstCodici)
      Assert.True(frm.tsFdin.Visible)
      Assert.Equal("Rossi Arredamenti S.r.l.", frm.lbXx_conto.Text)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The destinations' zoom lists those of the document's account, and the one chosen goes into the
  ' field the zoom was opened from.
  <Fact>
  Public Sub LoZoomDelleDestinazioniScriveNelCampoDaCuiParte()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Dim lstCodici As New List(Of String)
    Try
      frm.edTm_coddest.Focus()
      Scegli("2", lstCodici)
      frm.tlbZoom.PerformClick()
      Assert.Equal({"1", "2"}, lstCodici)
      Assert.Equal("Rossi Arredamenti - Showroom", frm.lbXx_coddest.Text)
      Assert.Equal("", frm.lbXx_coddest2.Text)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The values of the amount fields.
  Private Function Importi(ByVal ParamArray arrCampi() As NTSTextBoxNum) As Decimal()
    Return Array.ConvertAll(arrCampi, Function(ed) CLN__STD.NTSCDec(ed.Text))
  End Function

End Class
