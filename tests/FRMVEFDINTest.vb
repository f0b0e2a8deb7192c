' The jobs of FRMVEFDIN, driven through the window as the program opens it.
Public Class FRMVEFDINTest

  <Fact>
  Public Sub ApreLaFatturaDelSeedDaiParametriDiChiamata()
    Dim oMenu As CLE__MENU = NuovoMenu()
    ' The parameter string reads as command, document type, year, series and number, so this opens
    ' the D 2026 " " 1 invoice that the Documento helper finds in the saved data.
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Assert.True(frm.tsFdin.Visible)
      Assert.Equal("1001", frm.edTm_conto.Text)
      Assert.Equal("Rossi Arredamenti S.r.l.", frm.lbXx_conto.Text)
      Assert.Equal(2, frm.dsFdin.Tables("ELENCODDT").Rows.Count)
      ' The figures agree with each other: imponibile 1326 plus IVA 278.04 gives the total of
      ' 1604.04. The residuo equals the total, so nothing of it has been taken up yet.
      Assert.Equal({15D, 1326D, 278.04D, 1604.04D, 1604.04D, 24D}, Array.ConvertAll({frm.edTotSpese, frm.edTotImponib, frm.edTotIva, frm.edTotale, _
                   frm.edResiduo, frm.edTotQuant}, Function(ed) CLN__STD.NTSCDec(ed.Text)))
      ' Loading a document must not mark it as changed; if it did, closing the window would ask
      ' whether to save.
      Assert.False(frm.oCleFdin.bHasChanges)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub NuovaFatturaDifferitaConClienteDueDDTEPagamentoSiSalvaESiRiapre()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.tlbNuovo.PerformClick()
      Assert.Equal("2", frm.edNumDoc.Text)

      ' Setting NTSTextDB runs the same check that leaving the field would run, so a missing
      ' account is refused at once.
      frm.edTm_conto.NTSTextDB = "9999"
      Assert.Equal({"E:Il conto 9999 non esiste"}, oApp.Errori)
      ' The refused account is not kept: the field falls back to "0" rather than keeping 9999.
      Assert.Equal("0", frm.edTm_conto.Text)

      Dim strNote As String = ""
      ' The handler is registered before the valid account is set, because setting 1001 opens the
      ' customer's notes in a FRM__MSG2 window.
      AlProssimo(Of FRM__MSG2)(Sub(f)
                                 strNote = f.edMess.Text
                                 f.cmdOk.PerformClick()
                               End Sub)
      frm.edTm_conto.NTSTextDB = "1001"
      Assert.StartsWith("Consegne solo al mattino", strNote)       ' the customer's notes
      Assert.False(frm.edTm_codpaga.Enabled)                         ' the header pages open with the DDTs
      ' The DDT page is selected first so that the DDT buttons act on a visible grid.
      frm.tsFdin.SelectedTabPageIndex = 1
      ' DDTs 3 and 4 are each picked through Scegli and then joined to the invoice by the add
      ' button.
      For Each nDDT As Integer In {3, 4}
        Scegli(nDDT.ToString)
        frm.cmdDDTAdd.PerformClick()
      Next
      ' The payment field becomes editable only once the invoice holds DDTs.
      Assert.True(frm.edTm_codpaga.Enabled)
      frm.edTm_codpaga.NTSTextDB = "1"
      frm.tlbSalva.PerformClick()

      Dim ds As DataSet = DatabaseSalvato(oMenu)
      Assert.Equal(1001, CInt(Documento(ds, "D", 2)("tm_conto")))
      Assert.Equal(1, CInt(Documento(ds, "D", 2)("tm_codpaga")))
      ' Saving links each DDT to the invoice by writing the invoice number, 2, into the DDT's
      ' tm_numfat.
      Assert.Equal(2, CInt(Documento(ds, "B", 3)("tm_numfat")))
      Assert.Equal(2, CInt(Documento(ds, "B", 4)("tm_numfat")))
      Assert.True(frm.tlbCancella.Enabled)                           ' opened again as a saved document
      Assert.Equal("2", frm.edNumDoc.Text)
      Assert.Equal(2, frm.dsFdin.Tables("ELENCODDT").Rows.Count)
      Assert.Equal("Rimessa diretta vista fattura", frm.lbXx_codpaga.Text)
      ' Once number 2 is saved, the next new invoice takes 3.
      frm.tlbNuovo.PerformClick()
      Assert.Equal("3", frm.edNumDoc.Text)
      ' The only error is still the one for account 9999, so nothing after it added another.
      Assert.Single(oApp.Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub StampaSalvaENuovoSalvanoSenzaDomandaLaXChiedeETieneLaRisposta()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.tlbStampa.PerformClick()                 ' saved as it is, then printed
      ' UltimoOutput reads the last job written under the name STAMPA, and the print went to the
      ' printer.
      Assert.Contains("Destinazione: stampante", UltimoOutput("STAMPA"))
      Assert.True(frm.tsFdin.Visible)
      frm.edTm_riferim.NTSTextDB = "Ordine 77"
      ' Salva writes the change straight to the database.
      frm.tlbSalva.PerformClick()
      Assert.Equal("Ordine 77", Documento(DatabaseSalvato(oMenu), "D", 1)("tm_riferim"))
      frm.edTm_riferim.NTSTextDB = "Ordine 78"
      ' Nuovo also saves the pending change first, and the empty lMessaggi shows that neither step
      ' asked a question.
      frm.tlbNuovo.PerformClick()
      Assert.Equal("Ordine 78", Documento(DatabaseSalvato(oMenu), "D", 1)("tm_riferim"))
      Assert.Empty(oApp.lMessaggi)

      frm.edTm_conto.NTSTextDB = "1002"
      ' qRisposte holds the answers to the questions in the order they are asked; Cancel answers
      ' the question raised by the first Close.
      oApp.qRisposte.Enqueue(DialogResult.Cancel)
      frm.Close()                                  ' the X asks: Cancel keeps the window open
      Assert.False(frm.IsDisposed)
      Assert.True(frm.tsFdin.Visible)
      oApp.qRisposte.Enqueue(DialogResult.No)
      frm.Close()                                  ' No: closed without saving
      Assert.True(frm.IsDisposed)
      ' The new document started by Nuovo, with account 1002, was never written, so there is no D
      ' 2.
      Assert.Null(Documento(DatabaseSalvato(oMenu), "D", 2))
      ' Each Close asked the same question once, so the list holds two copies of it.
      Assert.Equal({"D:Salvare le modifiche al documento?", "D:Salvare le modifiche al documento?"}, oApp.lMessaggi)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub UnSalvataggioNonRiuscitoTieneApertaLaFinestra()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.tlbNuovo.PerformClick()
      frm.tlbEsci.PerformClick()                   ' saved without a question, but there is no customer
      ' Assert.Single both checks that exactly one error was raised and returns it for the
      ' comparison.
      Assert.Equal("E:Indicare il cliente/fornitore del documento", Assert.Single(CType(oMenu.App, APPTEST).Errori))
      Assert.False(frm.IsDisposed)
      Assert.True(frm.tsFdin.Visible)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub ApriVuoleUnNumeroDiUnDocumentoEsistente()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      ' The first Apri has no number and is refused. Number 9 is then tried, which doesn't exist,
      ' so the two messages arrive in that order.
      frm.tlbApri.PerformClick()
      frm.edNumDoc.Text = "9"
      frm.tlbApri.PerformClick()
      Assert.Equal({"E:Prima di aprire un nuovo documento è necessario indicare il numero del documento",
                    "E:Non è stato trovato nessun documento con le caratteristiche richieste"}, CType(oMenu.App, APPTEST).Errori)
      ' Neither failed attempt shows the document pages.
      Assert.False(frm.tsFdin.Visible)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub RipristinaRiportaIValoriSalvatiDopoLaDomanda()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.edTm_riferim.NTSTextDB = "Ordine 77"
      oApp.qRisposte.Enqueue(DialogResult.No)
      ' Answering No to the abandon question leaves the edited reference in place.
      frm.tlbRipristina.PerformClick()             ' No: the change stays
      Assert.Equal("Ordine 77", frm.edTm_riferim.Text)

      ' No answer is queued for this second question, and the hidden pages show that the restore
      ' went ahead this time.
      frm.tlbRipristina.PerformClick()
      Assert.False(frm.tsFdin.Visible)
      ' edNumDoc still holds 1, so Apri reads the saved document again and its original reference
      ' comes back.
      frm.tlbApri.PerformClick()
      Assert.Equal(RIFERIM_SEED, frm.edTm_riferim.Text)
      ' The question was asked once for each Ripristina click.
      Assert.Equal(2, oApp.lMessaggi.FindAll(Function(m) m = "D:Abbandonare le modifiche al documento?").Count)
      Assert.Empty(oApp.Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub CancellaRimuoveLaFatturaDopoLaDomandaELiberaISuoiDDT()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      oApp.qRisposte.Enqueue(DialogResult.No)
      ' After No the invoice is still in the saved data and its pages stay open.
      frm.tlbCancella.PerformClick()
      Assert.NotNull(Documento(DatabaseSalvato(oMenu), "D", 1))
      Assert.True(frm.tsFdin.Visible)

      frm.tlbCancella.PerformClick()
      Dim ds As DataSet = DatabaseSalvato(oMenu)
      Assert.Null(Documento(ds, "D", 1))
      ' Deleting the invoice frees its DDTs B 1 and B 2 by setting their tm_numfat back to 0.
      Assert.Equal(0, CLN__STD.NTSCInt(Documento(ds, "B", 1)("tm_numfat")))
      Assert.Equal(0, CLN__STD.NTSCInt(Documento(ds, "B", 2)("tm_numfat")))
      Assert.False(frm.tsFdin.Visible)
      ' After the delete the window returns to an empty number.
      Assert.Equal("0", frm.edNumDoc.Text)
      Assert.Empty(oApp.Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub LeRateRifiutanoUnTotaleDiversoETengonoQuelloGiusto()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Dim bAncoraAperta As Boolean
      ' The handler runs inside the FRMVEDTS1 window that cmdModifScad opens. A first instalment
      ' of 1000 out of 1604.04 is refused and the window stays open. Then 1000 + 604.04 = 1604.04
      ' matches the total and OK closes the window.
      AlProssimo(Of FRMVEDTS1)(Sub(f)
                                 f.edTm_impsca_1.NTSTextDB = 1000D.ToString
                                 f.cmdOk.PerformClick()       ' 1000 of 1604.04: refused
                                 bAncoraAperta = f.Visible
                                 f.cbTm_tippaga_2.SelectedValue = "3"
                                 f.edTm_impsca_2.NTSTextDB = 604.04D.ToString
                                 f.cmdOk.PerformClick()
                               End Sub)
      frm.tsFdin.SelectedTabPageIndex = 2
      frm.cmdModifScad.PerformClick()
      Assert.True(bAncoraAperta)
      ' The refused attempt raised exactly one error.
      Assert.StartsWith("E:Il totale delle rate deve essere", Assert.Single(oApp.Errori))

      ' The instalments that were accepted, with payment type 3 on the second one, reach the
      ' database when the document is saved.
      frm.tlbSalva.PerformClick()
      Dim dtr As DataRow = Documento(DatabaseSalvato(oMenu), "D", 1)
      Assert.Equal(1000D, CDec(dtr("tm_impsca_1")))
      Assert.Equal(604.04D, CDec(dtr("tm_impsca_2")))
      Assert.Equal(3, CInt(dtr("tm_tippaga_2")))
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub CastellettiMostraImponibileEImpostaPerAliquota()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Dim arrRighe() As String = Nothing
      AlProssimo(Of FRM__MSG2)(Sub(f)
                                 ' Empty entries are dropped when splitting, so a trailing line
                                 ' break doesn't add an extra row.
                                 arrRighe = f.edMess.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                                 f.cmdOk.PerformClick()
                               End Sub)
      frm.tsFdin.SelectedTabPageIndex = 2
      frm.cmdCastelletti.PerformClick()
      ' DDT 1 and 2: 1300 at 22% and 80 at 4%, less the header's 5%; the 15 of expenses at 22%
      Assert.Equal(2, arrRighe.Length)
      Assert.Contains("IVA 22%", arrRighe(0))
      ' The arithmetic: 1300 less 5% is 1235, and adding the 15 of expenses gives 1250; 22% of
      ' 1250 is 275. On the other line, 80 less 5% is 76, and 4% of 76 is 3.04. These add up to
      ' the 1326 and 278.04 shown on the totals.
      Assert.Contains(Format(1250D, oMenu.App.FormatImporti), arrRighe(0))
      Assert.Contains(Format(275D, oMenu.App.FormatImporti), arrRighe(0))
      Assert.Contains(Format(3.04D, oMenu.App.FormatImporti), arrRighe(1))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub TogliDDTScollegaQuelloSelezionatoDopoLaDomanda()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.tsFdin.SelectedTabPageIndex = 1
      ' The second row, which is DDT 2, is selected; the first delete is answered No and leaves
      ' both rows in place.
      frm.grDDT.CurrentCell = frm.grDDT.Rows(1).Cells(0)
      oApp.qRisposte.Enqueue(DialogResult.No)
      frm.cmdDDTDel.PerformClick()
      Assert.Equal(2, frm.dsFdin.Tables("ELENCODDT").Rows.Count)

      ' No answer is queued for this click, and the DDT is removed; the question names DDT 2, the
      ' row that was selected.
      frm.cmdDDTDel.PerformClick()
      Assert.Equal("D:Togliere dalla fattura il DDT 2?", oApp.lMessaggi.Last)
      Assert.Equal(1, CInt(Assert.Single(frm.dsFdin.Tables("ELENCODDT").Rows.Cast(Of DataRow))("tm_numdoc")))
      Assert.Empty(oApp.Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub FlussoDDTEmailEOggettiPassanoLaChiaveAgliAltriProgrammi()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.tlbFlussoDoc.PerformClick()
      ' The document-flow key pads its fields to fixed widths: the number as 000000001, the
      ' account 1001 as 000001001, and the date left-padded to 10 characters. ToShortDateString
      ' keeps the expected date in the current culture's format.
      Assert.Contains("Chiave: APRI;D;2026; ;000000001;000001001;" & New Date(2026, 3, 31).ToShortDateString.PadLeft(10) & _
                      ";000000000;0000;0000; ;000000000;0000;4" & vbCrLf, UltimoOutput("CLS__FLDO"))
      frm.tsFdin.SelectedTabPageIndex = 1
      frm.grDDT.CurrentCell = frm.grDDT.Rows(1).Cells(0)
      frm.cmdDDTMod.PerformClick()
      ' Editing a row passes that DDT's own APRI key, B 2026 " " 2, to FRMVEDDT.
      Assert.Contains("Chiave: APRI;B;2026; ;2" & vbCrLf, UltimoOutput("FRMVEDDT"))
      frm.tlbEmail.PerformClick()
      ' The e-mail and associated-objects windows get the key without the APRI command and without
      ' padding.
      Assert.Contains("Chiave: D;2026; ;1" & vbCrLf, UltimoOutput("FRMEMAIL"))
      frm.tlbOggettiAssociati.PerformClick()
      Assert.Contains("Chiave: D;2026; ;1" & vbCrLf, UltimoOutput("FRMOGGAS"))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub ImportaPVRRifiutaUnaCifraDiControlloErrataETieneQuellaGiusta()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    ' NUOD starts a new type K document for account 2001.
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "NUOD;K;2026; ;2001")
    Try
      ImportaPVR(frm, "21 00000 00003 13947 14300 09018")
      ' After the first import the reference is still empty.
      Assert.Equal("", frm.edTm_riferim.Text)
      ImportaPVR(frm, "21 00000 00003 13947 14300 09017")
      ' Only one error exists after the two imports, and the reference it names is the one ending
      ' 9018.
      Assert.Equal("E:Riferimento PVR 210000000003139471430009018 non valido: cifra di controllo errata", Assert.Single(oApp.Errori))
      ' The reference ending 9017 is kept with its spaces removed, both in the field and in the
      ' bound TESTMAG row.
      Assert.Equal("210000000003139471430009017", frm.edTm_riferim.Text)
      Assert.Equal("210000000003139471430009017", frm.dsFdin.Tables("TESTMAG").Rows(0)("tm_riferim"))
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub ZoomBancheRiempieABICABEINomiDellaBanca()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      ' The first zoom picks bank 5034, and the zoom that follows picks branch 1600.
      Scegli("5034", dopo:=Sub() Scegli("1600"))
      frm.tlbZoomBanche.PerformClick()
      Dim dtr As DataRow = frm.dsFdin.Tables("TESTMAG").Rows(0)
      Assert.Equal("5034", frm.edTm_abi.Text)
      Assert.Equal("1600", frm.edTm_cab.Text)
      ' The bank and branch names are written into the header row as well as into the fields.
      Assert.Equal("Banco BPM", dtr("tm_banc1"))
      Assert.Equal("Milano - Cordusio", dtr("tm_banc2"))
      Assert.Equal("Milano - Cordusio", frm.edTm_banc2.Text)
      frm.edTm_cab.NTSTextDB = "9999"                                ' no such branch: no name
      Assert.Equal("", frm.edTm_banc2.Text)
      frm.edTm_abi.NTSTextDB = "9999"                                ' no such bank: no name
      Assert.Equal("", dtr("tm_banc1"))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' Aggiungi DDT offers the DDTs the open invoice can still take; Netto and Documento follow the DDTs at
  ' once, and a total fallen to 0 leaves no instalment.
  <Fact>
  Public Sub AggiungiETogliDDTAggiornanoElencoTotaliERate()
    Dim oMenu As CLE__MENU = NuovoMenu()
    AlProssimo(Of FRM__MSG2)(Sub(f) f.cmdOk.PerformClick())
    ' Opening with NUOD for account 1001 shows that customer's notes, so the handler registered
    ' above is there to close that window.
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "NUOD;D;2026; ;1001")
    Dim lstCodici As New List(Of String)
    Try
      frm.tsFdin.SelectedTabPageIndex = 1
      Scegli("4")
      frm.cmdDDTAdd.PerformClick()
      ' With DDT 4 alone, totdoc 463.6 is 380 × 1.22.
      Assert.Equal({380D, 463.6D}, {CLN__STD.NTSCDec(frm.edTm_totmerce.Text), CLN__STD.NTSCDec(frm.edTm_totdoc.Text)})
      Scegli("", lstCodici)
      frm.cmdDDTAdd.PerformClick()
      ' Scegli with an empty choice only gathers the codes the zoom offers. DDT 4 is already in
      ' the invoice, so only 3 is listed.
      Assert.Equal({"3"}, lstCodici)
      frm.grDDT.CurrentCell = frm.grDDT.Rows(0).Cells(0)
      ' No answer is queued and the only DDT is removed, so the total falls to 0 and the first
      ' instalment follows it to 0.
      frm.cmdDDTDel.PerformClick()
      Assert.Equal(0D, CLN__STD.NTSCDec(frm.edTm_totdoc.Text))
      Assert.Equal(0D, CDec(frm.oCleFdin.dttET.Rows(0)("tm_impsca_1")))
      lstCodici.Clear()
      Scegli("", lstCodici)
      frm.cmdDDTAdd.PerformClick()
      ' With DDT 4 freed from the invoice, both DDTs are offered again.
      Assert.Equal({"3", "4"}, lstCodici)
      frm.GestisciEventiEntity(frm.oCleFdin, New NTSEventArgs("|AggTotali.:1§2§3§4§5§6§7§8§9§10"))   ' the "|Nome|..." form
      ' edTotale takes 7, the seventh of the ten §-separated values in the event text.
      Assert.Equal(7D, CLN__STD.NTSCDec(frm.edTotale.Text))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub NUODIniziaUnaFatturaNuovaPerIlConto()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "NUOD;D;2026; ;1002")
    Try
      Assert.True(frm.oCleFdin.bNew)
      ' The new invoice takes 2 because the seed's D 2026 invoice is number 1.
      Assert.Equal("2", frm.edNumDoc.Text)
      Assert.Equal("1002", frm.edTm_conto.Text)
      Assert.Equal("Bianchi Forniture S.p.A.", frm.lbXx_conto.Text)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub NuovaMostraITotaliRipristinaSvuotaSenzaControlli()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.tlbNuovo.PerformClick()
      ' Even at zero, the total is shown in the application's amount format.
      Assert.Equal(Format(0D, oMenu.App.FormatImporti), frm.edTotale.Text)
      ' Nuovo moves the focus to the document date.
      Assert.True(frm.edTm_datdoc.Focused)
      frm.tlbRipristina.PerformClick()
      frm.edNumDoc.Focus()                         ' leaving the emptied date checks nothing
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub GuidaMostraLAiutoZoomCABAnnullatoLasciaIlCAB()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.tlbGuida.PerformClick()                  ' as F1
      Assert.Equal("I:Guida: " & frm.Text, Assert.Single(CType(oMenu.App, APPTEST).lMessaggi))
      frm.tsFdin.SelectedTabPageIndex = 0
      frm.edTm_cab.Focus()
      ' Cancelling the zoom leaves the CAB at the seed's 1600 rather than clearing it.
      AlProssimo(Of NTSZOOM)(Sub(f) f.cmdAnnulla.PerformClick())
      frm.tlbZoom.PerformClick()
      Assert.Equal("1600", frm.edTm_cab.Text)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub LaFatturaRicevutaFiscaleDifferitaHaLaSuaNumerazione()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      ' Type P has its own numbering, so its first invoice is 1 while a new D invoice would be 2.
      frm.cbTipoDoc.SelectedValue = "P"
      frm.tlbNuovo.PerformClick()
      Assert.True(frm.tsFdin.Visible)
      Assert.Equal("1", frm.edNumDoc.Text)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' Types strPVR in the PVR import's message window.
  Private Sub ImportaPVR(ByVal frm As FRMVEFDIN, ByVal strPVR As String)
    ' The handler has to be registered before the import button opens the message window.
    AlProssimo(Of FRM__MSG2)(Sub(f)
                               f.edMess.Text = strPVR
                               f.cmdOk.PerformClick()
                             End Sub)
    frm.tlbImportaPVR.PerformClick()
  End Sub

  Private Const RIFERIM_SEED As String = "Ordine cliente n. 58 del 02/03/2026"

  ''' <summary>
  ''' The search matches type, number and the fixed year 2026 but not the series. It returns Nothing
  ''' when no row matches, which the Null checks in the tests depend on.
  ''' </summary>
  Private Function Documento(ByVal ds As DataSet, ByVal strTipork As String, ByVal nNumdoc As Integer) As DataRow
    For Each dtr As DataRow In ds.Tables("TESTMAG").Rows
      If dtr("tm_tipork").ToString = strTipork AndAlso CInt(dtr("tm_anno")) = 2026 AndAlso CInt(dtr("tm_numdoc")) = nNumdoc Then Return dtr
    Next
    Return Nothing
  End Function

End Class
