' The NTS controls as FRMVEFDIN uses them: values checked when a field is left, bound values shown,
' check boxes, the DDT grid and the toolbar.
Public Class NTSCONTROLLITest

  <Fact>
  Public Sub AnnoFuoriIntervalloONonNumericoRifiutatoConMessaggioETornaIlVecchio()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      ' Moving the focus to another field triggers the check on the year. An out-of-range year and
      ' a non-numeric one are each refused, and the previous 2026 comes back each time.
      For Each strAnno As String In {"1800", "20x6"}
        frm.edAnnoDoc.Focus()
        frm.edAnnoDoc.Text = strAnno
        frm.edNumDoc.Focus()
        Assert.Equal("2026", frm.edAnnoDoc.Text)
      Next
      ' The errors arrive in the same order as the values that were tried.
      Assert.Equal({"E:Il valore del campo 'Anno documento' deve essere compreso tra 1900 e 2099.",
                    "E:Il campo 'Anno documento' accetta solo numeri."}, CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub DataNonValidaOVuotaRifiutataETornaLaVecchia()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Dim strData As String = New Date(2026, 3, 31).ToShortDateString
      ' An impossible date and then an empty one are each refused. The field and the bound row
      ' both keep 31/3/2026, and ToShortDateString makes the expected text follow the current
      ' culture.
      frm.edTm_datdoc.NTSTextDB = "32/13/2026"
      frm.edTm_datdoc.NTSTextDB = ""
      Assert.Equal({"E:Il campo 'Data documento' deve contenere una data valida.", "E:Il campo 'Data documento' non può essere vuoto."}, CType(oMenu.App, APPTEST).Errori)
      Assert.Equal(strData, frm.edTm_datdoc.Text)
      Assert.Equal(New Date(2026, 3, 31), frm.dsFdin.Tables("TESTMAG").Rows(0)("tm_datdoc"))
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub ValidatedAndChangedSoloSeIlValoreCambia()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.edNumDoc.Text = "5"
      ' Assigning the value the field already holds raises no change, so the number 5 survives.
      frm.edAnnoDoc.NTSTextDB = frm.edAnnoDoc.Text
      Assert.Equal("5", frm.edNumDoc.Text)
      frm.edAnnoDoc.NTSTextDB = "2027"
      Assert.Equal("0", frm.edNumDoc.Text)          ' a new year resets the number
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub CheckBoxEComboMostranoIValoriLegatiEScrivonoLaScelta()
    Dim oMenu As CLE__MENU = NuovoMenu()
    ' The seed is changed before the window opens, marking every D document as seen so that the
    ' check box loads ticked.
    For Each dtr As DataRow In CLN_DATA.ApriDatabase(oMenu.App.Ditta).Tables("TESTMAG").Rows
      If dtr("tm_tipork").ToString = "D" Then dtr("tm_vistato") = "S"
    Next
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Dim dtrTesta As DataRow = frm.dsFdin.Tables("TESTMAG").Rows(0)
      Assert.True(frm.ckTm_vistato.Checked)
      Assert.False(frm.ckTm_flevas.Checked)
      Assert.Equal("V", frm.cbTm_acuradi.SelectedValue)

      frm.ckTm_vistato.Checked = False
      frm.ckTm_flevas.Checked = True
      ' The check boxes write N and S into the bound row, and the document counts as changed.
      Assert.Equal("N", dtrTesta("tm_vistato"))
      Assert.Equal("S", dtrTesta("tm_flevas"))
      Assert.True(frm.oCleFdin.bHasChanges)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub GrigliaDDTMostraLaDescrizioneDelTipoEIlTotale()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      frm.tsFdin.SelectedTabPageIndex = 1
      ' The grid shows the type's description instead of its code, and DDT 1's total in the amount
      ' format.
      Assert.Equal("DDT emesso", frm.grDDT.Rows(0).Cells("tm_tipork").FormattedValue)
      Assert.Equal(Format(1586D, oMenu.App.FormatImporti), frm.grDDT.Rows(0).Cells("tm_totdoc").FormattedValue)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub BarraMostraIlNomeComeSuggerimento()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      ' The toolbar hint is the button's own caption.
      Assert.Equal(frm.tlbNuovo.Caption, frm.tlbNuovo.Hint)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

End Class
