' Printing through the menu's report side (the job that the report engine's stand-in writes), the PDF
' and the document flow handed to the other programs' stand-ins, from the seed's invoice open.
Public Class STAMPATest

  ' Print and preview save first, then write the job: report, destination, selection and the
  ' customer's PVR number (prefix 03 in the domestic currency, 01 in a foreign one, check digit).
  <Fact>
  Public Sub StampaEAnteprimaScrivonoIlJobDelReport()
    Dim oMenu As CLE__MENU = NuovoMenu()
    oMenu.SaveSettingBus("OPZIONI", ".", ".", "NsNumCliPVR", "123456", " ", "", "", "")
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.tlbStampa.PerformClick()
      Dim strJob As String = UltimoOutput("STAMPA")
      Assert.Contains("Report: BSVEFATD.RPT" & vbCrLf & "Destinazione: stampante" & vbCrLf, strJob)
      Assert.Contains("Selezione: {testmag.codditt} = '" & oMenu.App.Ditta & "' And {testmag.tm_anno} = 2026 AND {testmag.tm_numdoc} = 1 AND " & _
                      "{testmag.tm_serie} = ' ' AND {testmag.tm_tipork} = 'D' AND {movmag.mm_stasino} <> 'N' AND {movmag.mm_stasino} <> 'B'" & vbCrLf, strJob)
      Assert.Contains("NUMCLIPVR = '031234563'", strJob)

      frm.edTm_valuta.NTSTextDB = "1"
      frm.tlbStampaVideo.PerformClick()
      strJob = UltimoOutput("STAMPA")
      Assert.Contains("Report: BSVEFADV.RPT" & vbCrLf & "Destinazione: video" & vbCrLf, strJob)
      Assert.Contains("NUMCLIPVR = '011234569'", strJob)
      Assert.Equal(1, CInt(DatabaseSalvato(oMenu).Tables("TESTMAG").Select("tm_tipork = 'D'")(0)("tm_valuta")))
      Assert.Empty(CType(oMenu.App, APPTEST).lMessaggi)          ' saved without a question
    Finally
      frm.Dispose()
      oMenu.SaveSettingBus("OPZIONI", ".", ".", "NsNumCliPVR", "", " ", "", "", "")
    End Try
  End Sub

  ' The PDF program gets the formula with its placeholders, the query of the open document (the
  ' company and keys as parameters, the keys as columns) and the parameters, in both windows.
  <Fact>
  Public Sub IlPdfRiceveFormulaQueryEParametriDelDocumento()
    For Each strNome As String In {"FRMVEFDIN", "FRMVEFDIN_F"}
      Dim oMenu As CLE__MENU = NuovoMenu()
      Dim frm As Object = ApriFinestra(Of Form)(oMenu, strNome, "APRI;D;2026; ;1")
      Try
        frm.tlbStampaPdf.PerformClick()
        Dim strPdf As String = UltimoOutput("FRMPDGENP")
        Assert.Contains("Formula: {testmag.codditt} = '" & oMenu.App.Ditta & "' AND {MOVMAG.mm_stasino}<> 'N' AND {movmag.mm_stasino} <> 'B' AND " & _
                        "{testmag.tm_anno} = |anno| AND {testmag.tm_numdoc} = |numero| AND {testmag.tm_serie} = |serie| AND {testmag.tm_tipork} = |tipork|" & vbCrLf, strPdf)
        Assert.Contains("Query: SELECT testmag.tm_tipork AS tipork, testmag.tm_anno AS anno, testmag.tm_serie AS serie, testmag.tm_numdoc AS numero,", strPdf)
        Assert.Contains(" WHERE testmag.codditt = @codditt AND testmag.tm_tipork = @tipork AND testmag.tm_anno = @anno AND testmag.tm_serie = @serie AND testmag.tm_numdoc = @numdoc ", strPdf)
        Assert.Contains("  NUMCLIPVR = 030000006" & vbCrLf & "  @codditt = " & oMenu.App.Ditta & vbCrLf & "  @tipork = D" & vbCrLf & _
                        "  @anno = 2026" & vbCrLf & "  @serie =  " & vbCrLf & "  @numdoc = 1" & vbCrLf, strPdf)
        Assert.Empty(CType(oMenu.App, APPTEST).Errori)
      Finally
        frm.Dispose()
      End Try
    Next
  End Sub

  ' Without the right to save, a new document is printed in no way.
  <Fact>
  Public Sub SenzaDirittoDiSalvareUnNuovoDocumentoNonSiStampa()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.edAnnoDoc.Text = "2026"
      frm.tlbNuovo.PerformClick()
      frm.tlbSalva.Enabled = False
      Dim strStampa As String = UltimoOutput("STAMPA")
      Dim strPdf As String = UltimoOutput("FRMPDGENP")
      frm.tlbStampa.PerformClick()
      frm.tlbStampaVideo.PerformClick()
      frm.tlbStampaPdf.PerformClick()
      Assert.Equal(strStampa, UltimoOutput("STAMPA"))
      Assert.Equal(strPdf, UltimoOutput("FRMPDGENP"))
      Assert.Equal(3, CType(oMenu.App, APPTEST).Errori.FindAll(Function(s) s = "E:Impossibile stampare un nuovo documento non possedendo i privilegi di salvataggio.").Count)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The printer setup opens the printer choice.
  <Fact>
  Public Sub ImpostaStampanteApreLaSceltaDellaStampante()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Dim strDialogo As String = ""
    Try
      AlProssimo(Of Form)(Sub(f)
                            If Not f.Modal Then Return
                            strDialogo = f.Text
                            f.Close()
                          End Sub)
      frm.tlbImpostaStampante.PerformClick()
      Assert.Equal("Print", strDialogo)
    Finally
      frm.Dispose()
    End Try
  End Sub

  ' The company's report settings reach the print: the seed's formula of BSVEFATD.RPT gets the
  ' window's {#...} fields (an unknown one says so), in both windows.
  <Fact>
  Public Sub LaFormulaDelReportPrendeICampiDallaFinestra()
    For Each strNome As String In {"FRMVEFDIN", "FRMVEFDIN_F"}
      Dim oMenu As CLE__MENU = NuovoMenu()
      Dim frm As Object = ApriFinestra(Of Form)(oMenu, strNome, "APRI;D;2026; ;1")
      Try
        frm.tlbStampa.PerformClick()
        Assert.Contains("  RIFDOC = ""Fattura D 2026/ /1 {Variabile 'CLIENTE' sconosciuta}""" & vbCrLf, UltimoOutput("STAMPA"))
      Finally
        frm.Dispose()
      End Try
    Next
  End Sub

End Class
