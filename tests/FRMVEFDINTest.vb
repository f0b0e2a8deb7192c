' The jobs of FRMVEFDIN, driven through the window as the program opens it.
Public Class FRMVEFDINTest

  <Fact>
  Public Sub ApreLaFatturaDelSeedDaiParametriDiChiamata()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Assert.True(frm.tsFdin.Visible)
      Assert.Equal("1001", frm.edTm_conto.Text)
      Assert.Equal("Rossi Arredamenti S.r.l.", frm.lbXx_conto.Text)
      Assert.Equal(2, frm.dsFdin.Tables("ELENCODDT").Rows.Count)
      Assert.Equal(1687.5D, CLN__STD.NTSCDec(frm.dsFdin.Tables("TESTMAG").Rows(0)("tm_totdoc")))
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

End Class
