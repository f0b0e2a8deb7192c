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

  ' The PDF program gets the formula with its placeholders, the query and the NUMCLIPVR parameter.
  <Fact>
  Public Sub IlPdfRiceveFormulaQueryEParametroPVR()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.tlbStampaPdf.PerformClick()
      Dim strPdf As String = UltimoOutput("FRMPDGENP")
      Assert.Contains("Formula: {testmag.codditt} = '" & oMenu.App.Ditta & "' AND {MOVMAG.mm_stasino}<> 'N' AND {movmag.mm_stasino} <> 'B' AND " & _
                      "{testmag.tm_anno} = |anno| AND {testmag.tm_numdoc} = |numero| AND {testmag.tm_serie} = |serie| AND {testmag.tm_tipork} = |tipork|" & vbCrLf, strPdf)
      Assert.Contains(" WHERE testmag.tm_tipork = |tipork| AND testmag.tm_anno = |anno| AND testmag.tm_serie = |serie| AND testmag.tm_numdoc = |numero| ", strPdf)
      Assert.Contains("  NUMCLIPVR = 030000006" & vbCrLf, strPdf)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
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

  ' A report template's {#...} fields are filled by the window (unknown ones say so); an empty
  ' template gives the selection as it is.
  <Fact>
  Public Sub LaFormulaDelReportPrendeICampiDallaFinestra()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Assert.Equal("{testmag.tm_tipork} = 'D' AND {testmag.tm_anno} = 2026 AND {testmag.tm_numdoc} = 1 AND {Variabile 'pippo' sconosciuta}", _
                   CLN__STD.CrpeResolveFormula(frm, "{testmag.tm_tipork} = '{#tipork}' AND {testmag.tm_anno} = {#ANNO} AND {testmag.tm_numdoc} = {#NumDoc} AND {#pippo}", "x"))
      Assert.Equal("x", CLN__STD.CrpeResolveFormula(frm, " ", "x"))
    Finally
      frm.Dispose()
    End Try
  End Sub

End Class
