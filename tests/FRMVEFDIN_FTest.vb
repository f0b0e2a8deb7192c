' The twin window FRMVEFDIN_F, opened by its name through the menu as the program's start does.
Public Class FRMVEFDIN_FTest

  ' Apri opens the seed's invoice with its account, its DDTs and its totals.
  <Fact>
  Public Sub ApriApreLaFatturaDelSeed()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Try
      Assert.True(frm.tsFdin.Visible)
      Assert.Equal("Rossi Arredamenti S.r.l.", frm.lbXx_conto.Text)
      Assert.Equal(2, frm.dsFdin.Tables("ELENCODDT").Rows.Count)
      Assert.Equal(1604.04D, CLN__STD.NTSCDec(frm.edTotale.Text))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' A new invoice takes the next number, is saved (the numbering moves on) and opened again.
  <Fact>
  Public Sub NuovaNumerataSalvataERiaperta()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = ApriFinestra(Of FRMVEFDIN_F)(oMenu, "FRMVEFDIN_F")
    Try
      frm.edAnnoDoc.Text = "2026"
      frm.tlbNuovo.PerformClick()
      Assert.Equal("2", frm.edNumDoc.Text)
      frm.edTm_conto.NTSTextDB = "1002"
      frm.tlbSalva.PerformClick()
      Dim ds As DataSet = DatabaseSalvato(oMenu)
      Assert.Equal(1002, CInt(ds.Tables("TESTMAG").Select("tm_tipork = 'D' AND tm_serie = ' ' AND tm_numdoc = 2")(0)("tm_conto")))
      Assert.Equal(2, CInt(ds.Tables("NUMERAZ").Select("nu_tipo = 'A' AND nu_anno = 2026")(0)("nu_numero")))
      Assert.True(frm.tsFdin.Visible And frm.tlbCancella.Enabled And Not frm.oCleFdin.bNew)
      Assert.Equal("Bianchi Forniture S.p.A.", frm.lbXx_conto.Text)
      Assert.Empty(CType(oMenu.App, APPTEST).lMessaggi)          ' Salva saves without a question
      frm.tlbNuovo.PerformClick()
      Assert.Equal("3", frm.edNumDoc.Text)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' Cancella asks: no keeps the document, yes deletes it and frees its DDTs.
  <Fact>
  Public Sub CancellaChiedeECancellaLiberandoIDDT()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Try
      CType(oMenu.App, APPTEST).qRisposte.Enqueue(DialogResult.No)
      frm.tlbCancella.PerformClick()
      Assert.True(frm.tsFdin.Visible)
      frm.tlbCancella.PerformClick()
      Assert.False(frm.tsFdin.Visible)
      Dim ds As DataSet = DatabaseSalvato(oMenu)
      Assert.Empty(ds.Tables("TESTMAG").Select("tm_tipork = 'D'"))
      Assert.Empty(ds.Tables("TESTMAG").Select("tm_numfat > 0"))
      Assert.Equal({"D:Cancellare il documento?" & vbCrLf, "D:Cancellare il documento?" & vbCrLf}, CType(oMenu.App, APPTEST).lMessaggi)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The instalments button opens FRMVEDTS1 on the document; after OK its instalments are the header's.
  <Fact>
  Public Sub IlPulsanteRateApreLeScadenzeELeRiportaInTestata()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Dim strRata1 As String = ""
    Try
      frm.tsFdin.SelectedTabPageIndex = 2
      AlProssimo(Of FRMVEDTS1)(Sub(f)
                                 strRata1 = f.edTm_impsca_1.Text
                                 f.edTm_impsca_1.NTSTextDB = "1000"
                                 f.cbTm_tippaga_2.SelectedValue = 2
                                 f.edTm_impsca_2.NTSTextDB = "604.04"
                                 f.cmdOk.PerformClick()
                               End Sub)
      frm.cmdModifScad.PerformClick()
      Assert.Equal(1604.04D, CLN__STD.NTSCDec(strRata1))
      Dim dtr As DataRow = frm.oCleFdin.dttET.Rows(0)
      Assert.Equal({1000D, 604.04D}, {CDec(dtr("tm_impsca_1")), CDec(dtr("tm_impsca_2"))})
      Assert.Equal(2, CInt(dtr("tm_tippaga_2")))
      Assert.True(frm.oCleFdin.bHasChanges)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The DDTs' zoom lists only the account's DDTs the invoice can still take; the one picked joins the
  ' invoice and its totals.
  <Fact>
  Public Sub AggiungiDDTElencaSoloQuelliDaFatturare()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Dim lstCodici As New List(Of String)
    Try
      frm.tsFdin.SelectedTabPageIndex = 1
      AlProssimo(Of NTSZOOM)(Sub(f)
                               For Each dtr As DataRow In f.dttZoom.Rows
                                 lstCodici.Add(dtr("cod").ToString)
                               Next
                               f.lbLista.SelectedIndex = 0
                               f.cmdOk.PerformClick()
                             End Sub)
      frm.cmdDDTAdd.PerformClick()
      Assert.Equal({"3", "4"}, lstCodici)
      Assert.Equal(3, frm.dsFdin.Tables("ELENCODDT").Rows.Count)
      Assert.Equal({2035.19D, 2035.19D}, {CLN__STD.NTSCDec(frm.edTotale.Text), CLN__STD.NTSCDec(frm.edTm_totdoc.Text)})
      lstCodici.Clear()
      Scegli("", lstCodici)
      frm.cmdDDTAdd.PerformClick()
      Assert.Equal({"4"}, lstCodici)                                ' the DDT just added isn't offered again
      frm.GestisciEventiEntity(frm.oCleFdin, New NTSEventArgs("|AggTotali.:1§2§3§4§5§6§7§8§9§10"))   ' the "|Nome|..." form
      Assert.Equal(7D, CLN__STD.NTSCDec(frm.edTotale.Text))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The print preview writes the job of the document open: report, destination, selection, PVR number.
  <Fact>
  Public Sub LAnteprimaScriveIlJobDelDocumento()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Try
      frm.tlbStampaVideo.PerformClick()
      Dim strJob As String = UltimoOutput("STAMPA")
      Assert.Contains("Report: BSVEFATD.RPT" & vbCrLf & "Destinazione: video" & vbCrLf, strJob)
      Assert.Contains("{testmag.tm_numdoc} = 1 AND {testmag.tm_serie} = ' ' AND {testmag.tm_tipork} = 'D' AND", strJob)
      Assert.Contains("NUMCLIPVR = '030000006'", strJob)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The document flow gets the APRI parameter string of the document open.
  <Fact>
  Public Sub IlFlussoDocumentaleRiceveLaStringaAPRI()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Try
      frm.tlbFlussoDoc.PerformClick()
      Assert.Contains("Chiave: APRI;D;2026; ;000000001;000001001;" & New Date(2026, 3, 31).ToShortDateString.PadLeft(10) & _
                      ";000000000;0000;0000; ;000000000;0000;4" & vbCrLf, UltimoOutput("CLS__FLDO"))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' Only the X asks whether to save: Cancel keeps the window open, No closes it without saving.
  <Fact>
  Public Sub LaXChiedeDiSalvareETieneLaRisposta()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Try
      frm.edTm_riferim.NTSTextDB = "Ordine 77"
      oApp.qRisposte.Enqueue(DialogResult.Cancel)
      frm.Close()
      Assert.False(frm.IsDisposed)
      oApp.qRisposte.Enqueue(DialogResult.No)
      frm.Close()
      Assert.True(frm.IsDisposed)
      Assert.NotEqual("Ordine 77", DatabaseSalvato(oMenu).Tables("TESTMAG").Select("tm_tipork = 'D'")(0)("tm_riferim"))
      Assert.Equal({"D:Salvare le modifiche al documento?", "D:Salvare le modifiche al documento?"}, oApp.lMessaggi)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' A new invoice shows its totals in their format; Ripristina empties the fields, and leaving the
  ' emptied date checks nothing.
  <Fact>
  Public Sub NuovaMostraITotaliRipristinaSvuotaSenzaControlli()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = ApriFinestra(Of FRMVEFDIN_F)(oMenu, "FRMVEFDIN_F")
    Try
      frm.edAnnoDoc.Text = "2026"
      frm.tlbNuovo.PerformClick()
      Assert.Equal(Format(0D, oMenu.App.FormatImporti), frm.edTotale.Text)
      Assert.True(frm.edTm_datdoc.Focused)
      frm.tlbRipristina.PerformClick()
      frm.edNumDoc.Focus()
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' Guida shows the help as F1 does; a CAB zoom closed without a choice leaves the CAB.
  <Fact>
  Public Sub GuidaMostraLAiutoZoomCABAnnullatoLasciaIlCAB()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN_F = Apri(oMenu)
    Try
      frm.tlbGuida.PerformClick()
      Assert.Equal("I:Guida: " & frm.Text, Assert.Single(CType(oMenu.App, APPTEST).lMessaggi))
      frm.edTm_cab.Focus()
      AlProssimo(Of NTSZOOM)(Sub(f) f.cmdAnnulla.PerformClick())
      frm.tlbZoom.PerformClick()
      Assert.Equal("1600", frm.edTm_cab.Text)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The window opened by its name, with the seed's invoice D 2026 " " 1 opened through Apri.
  Private Function Apri(ByVal oMenu As CLE__MENU) As FRMVEFDIN_F
    Dim frm As FRMVEFDIN_F = ApriFinestra(Of FRMVEFDIN_F)(oMenu, "FRMVEFDIN_F")
    frm.cbTipoDoc.SelectedValue = "D"
    frm.edAnnoDoc.Text = "2026"
    frm.edNumDoc.Text = "1"
    frm.tlbApri.PerformClick()
    Return frm
  End Function

End Class
