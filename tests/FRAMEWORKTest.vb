' The framework under FRMVEFDIN: settings kept between runs, zoom and autocompletion of coded fields,
' control rules, the keyboard, and the common routines of CLN__STD.
Public Class FRAMEWORKTest

  ''' <summary>
  ''' Closing the window with Esci stores its type, year and series in the settings, and only a new
  ''' menu reads them back. A second window whose sales options were cleared fails to load in
  ''' between, and the values checked on the reopened window show it stored nothing.
  ''' </summary>
  <Fact>
  Public Sub LaFinestraRiapreConUltimoTipoAnnoESerie()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    ' The series "ab" is typed on purpose, so that the reopened window shows how a stored series
    ' is cut and upper-cased.
    ChiudiCon(frm, "K", "2027", "ab")
    Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Dim oMenuSenzaOpzioni As CLE__MENU = NuovoMenu()          ' a window that fails to load changes nothing
    CLN_DATA.ApriDatabase(oMenuSenzaOpzioni.App.Ditta).Tables("OPZIONI").Rows.Clear()
    oMenuSenzaOpzioni.RunChild("SytaVan", "FRMVEFDIN", "", oMenuSenzaOpzioni.App.Ditta, "", "", Nothing, "", False, True)
    frm = ApriFinestra(Of FRMVEFDIN)(NuovoMenu(), "FRMVEFDIN")   ' a new run: a new menu reads the settings
    Try
      Assert.Equal("K", frm.cbTipoDoc.SelectedValue)
      Assert.Equal("2027", frm.edAnnoDoc.Text)
      Assert.Equal("A", frm.edSerieDoc.Text)      ' the series as typed, cut to its length and upper case
      Assert.Empty(CType(frm.oApp, APPTEST).Errori)
    Finally
      ChiudiCon(frm, "D", "2026", " ")           ' the other tests start from the seed's invoices
    End Try
  End Sub

  ''' <summary>
  ''' The handler given to AlProssimo must be registered before the click that opens the zoom,
  ''' because it acts on the next NTSZOOM that appears. Because the account field has the focus,
  ''' tlbZoom opens the accounts' zoom; for a new issued invoice it lists 1001 to 1003.
  ''' </summary>
  <Fact>
  Public Sub ZoomDelContoElencaIClientiERiempieIlCodiceScelto()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.tlbNuovo.PerformClick()
      frm.edTm_conto.Focus()
      Dim lCodici As New List(Of String)
      AlProssimo(Of NTSZOOM)(Sub(f)
                               For Each dtr As DataRow In f.dttZoom.Rows
                                 lCodici.Add(dtr("cod").ToString)
                               Next
                               f.lbLista.SelectedIndex = 2
                               f.cmdOk.PerformClick()
                             End Sub)
      frm.tlbZoom.PerformClick()
      Assert.Equal({"1001", "1002", "1003"}, lCodici)
      Assert.Equal("1003", frm.edTm_conto.Text)
      Assert.Equal("Alpen Handel AG", frm.lbXx_conto.Text)

      ' The row is selected and then cancelled, so the earlier choice 1003 must survive; this
      ' checks that a cancelled zoom writes nothing.
      AlProssimo(Of NTSZOOM)(Sub(f)
                               f.lbLista.SelectedIndex = 0
                               f.cmdAnnulla.PerformClick()
                             End Sub)
      frm.tlbZoom.PerformClick()
      Assert.Equal("1003", frm.edTm_conto.Text)  ' cancelled: the field stays as it was
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub ZoomDiSerieENumeroElencanoQuelliDelTipoEAprono()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      Dim lSerie As New List(Of String)
      AlProssimo(Of NTSZOOM)(Sub(f)
                               For Each dtr As DataRow In f.dttZoom.Rows
                                 lSerie.Add(dtr("cod").ToString)
                               Next
                               f.cmdAnnulla.PerformClick()
                             End Sub)
      ' The focused field decides which zoom tlbZoom opens: here the series, and below the
      ' document numbers.
      frm.edSerieDoc.Focus()
      frm.tlbZoom.PerformClick()
      Assert.Equal({" "}, lSerie)                 ' the one series of the invoices of 2026

      ' The choice is prepared before the click that opens the zoom, as with AlProssimo above.
      Scegli("1")
      frm.edNumDoc.Focus()
      frm.tlbZoom.PerformClick()
      ' Choosing number 1 loads the invoice: the tabs appear and its account 1001 fills the field.
      Assert.True(frm.tsFdin.Visible)
      Assert.Equal("1001", frm.edTm_conto.Text)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub UnNomeScrittoNelContoDiventaIlSuoCodice()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.tlbNuovo.PerformClick()
      frm.edTm_conto.Focus()
      ' The name is resolved only when the field loses focus, so moving the focus to the date is
      ' what turns "bianchi" into 1002.
      frm.edTm_conto.Text = "bianchi"
      frm.edTm_datdoc.Focus()
      Assert.Equal("1002", frm.edTm_conto.Text)
      Assert.Equal("Bianchi Forniture S.p.A.", frm.lbXx_conto.Text)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub LeRegoleDellaDittaNascondonoEBloccanoIControlliPerTipo()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim dttRegole As DataTable = CLN_DATA.ApriDatabase(oMenu.App.Ditta).Tables("REGOLECTL")
    ' Each rule row holds the program, the document type, the control and a flag; an empty type
    ' matches every type. The asserts show that N hides the control and B disables it. The rule
    ' for K must leave tlbStampa enabled on this D document.
    dttRegole.Rows.Add("FRMVEFDIN", "", "tlbEmail", "N")
    dttRegole.Rows.Add("FRMVEFDIN", "D", "tlbCancella", "B")
    dttRegole.Rows.Add("FRMVEFDIN", "K", "tlbStampa", "B")
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      Assert.False(frm.tlbEmail.Visible)
      Assert.False(frm.tlbCancella.Enabled)
      Assert.True(frm.tlbStampa.Enabled)
      Assert.True(frm.tlbSalva.Enabled)
      Assert.Empty(CType(oMenu.App, APPTEST).Errori)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub InvioPassaAlCampoSeguenteTranneNelNumeroENelleNoteF1ApreLaGuida()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.edSerieDoc.Focus()
      ' In the series field Enter moves on to the next field; in the number field it opens the
      ' document and keeps the focus there.
      Premi(frm.edSerieDoc, Keys.Enter)
      Assert.True(frm.edNumDoc.Focused)

      frm.edNumDoc.Text = "1"
      Premi(frm.edNumDoc, Keys.Enter)             ' opens the document and stays
      Assert.True(frm.tsFdin.Visible)
      Assert.True(frm.edNumDoc.Focused)
      Premi(frm.edNumDoc, Keys.F1)
      ' F1 records the help message as an information message, so it lands in lMessaggi rather
      ' than in Errori.
      Assert.Equal("I:Guida: " & frm.Text, Assert.Single(CType(oMenu.App, APPTEST).lMessaggi))
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub NelleNoteInvioVaACapoEITastiFunzionano()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    Try
      ' Page 3 holds the notes; it is selected first because a control on a page that isn't shown
      ' can't take the focus.
      frm.tsFdin.SelectedTabPageIndex = 3
      frm.edTm_note.Focus()
      frm.edTm_note.Text = "Consegna"
      ' The caret is moved to the end so that Enter inserts the new line after the text, which
      ' EndsWith checks.
      frm.edTm_note.SelectionStart = frm.edTm_note.Text.Length
      Premi(frm.edTm_note, Keys.Enter)
      Assert.True(frm.edTm_note.Focused)
      Assert.EndsWith("Consegna" & vbLf, frm.edTm_note.Text)  ' a new line
      ' F9 saves while the focus is still in the notes, and the saved database must already hold
      ' the new line.
      Premi(frm.edTm_note, Keys.F9)                           ' Salva
      Assert.EndsWith("Consegna" & vbLf, NoteSalvate(oMenu))
      frm.tsFdin.SelectedTabPageIndex = 0
      frm.edTm_abi.Focus()
      ' Back on the first page, Enter in the ABI field moves on to CAB again, so the notes'
      ' handling of Enter stays inside the notes.
      Premi(frm.edTm_abi, Keys.Enter)
      Assert.True(frm.edTm_cab.Focused)
    Finally
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub LeNoteScritteSiSalvanoColCursoreAncoraNelleNote()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN", "APRI;D;2026; ;1")
    frm.tsFdin.SelectedTabPageIndex = 3
    frm.edTm_note.Focus()
    frm.edTm_note.Text = "Consegna al piano"
    ' Esci saves the notes just typed and disposes the window, which is why no Finally is needed
    ' here.
    frm.tlbEsci.PerformClick()
    Assert.True(frm.IsDisposed)
    Assert.Equal("Consegna al piano", NoteSalvate(oMenu))
  End Sub

  <Fact>
  Public Sub LaSerieRiservataAllUtenteValeSoloPerIlSuoTipo()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim oApp As APPTEST = oMenu.App
    ' The restriction to series A applies only to type D. For a new D document the series is
    ' forced to A, and the error that follows shows that series A has no active numbering.
    oMenu.SaveSettingBus("BSVEFDIN", "OpzioniDocUt", ".", "SoloSerie", "A", "D", "", "", "")
    Dim frm As FRMVEFDIN = ApriFinestra(Of FRMVEFDIN)(oMenu, "FRMVEFDIN")
    Try
      frm.tlbNuovo.PerformClick()
      Assert.Equal({"I:L'utente è abilitato a creare solo documenti di serie 'A'",
                    "E:Prima di creare un nuovo documento è necessario attivare la numerazione del documento"}, oApp.lMessaggi)
      Assert.Equal("A", frm.edSerieDoc.Text)
      Assert.False(frm.tsFdin.Visible)

      oApp.lMessaggi.Clear()
      frm.cbTipoDoc.SelectedValue = "K"
      ' For type K the restriction doesn't apply: series " " is accepted, with no message, and
      ' numbering starts at 1.
      frm.edSerieDoc.NTSTextDB = " "
      frm.tlbNuovo.PerformClick()
      Assert.Empty(oApp.lMessaggi)
      Assert.Equal("1", frm.edNumDoc.Text)
    Finally
      ' Resets the setting so that later tests sharing the stored settings don't meet the
      ' restriction.
      oMenu.SaveSettingBus("BSVEFDIN", "OpzioniDocUt", ".", "SoloSerie", "?", "D", "", "", "")
      frm.Dispose()
    End Try
  End Sub

  <Fact>
  Public Sub UnProgrammaCheNonCeDaUnMessaggio()
    Dim oMenu As CLE__MENU = NuovoMenu()
    ' A program name that no class answers to is reported as an error; nothing is run.
    oMenu.RunChild("SytaVan", "FRMNESSUNO", "", oMenu.App.Ditta, "", "", Nothing, "APRI;D;2026; ;1", True, True)
    Assert.Equal("E:Programma FRMNESSUNO non disponibile", Assert.Single(CType(oMenu.App, APPTEST).Errori))
  End Sub

  <Fact>
  Public Sub LeConversioniTollerantiDannoZeroVuotoODataVuota()
    ' Null, DBNull and text that can't be converted give 0, "" or Date.MinValue instead of raising
    ' an exception.
    Assert.Equal(0, CLN__STD.NTSCInt(Nothing))
    Assert.Equal(0, CLN__STD.NTSCInt(DBNull.Value))
    Assert.Equal(0, CLN__STD.NTSCInt("abc"))
    Assert.Equal(12, CLN__STD.NTSCInt("12"))
    Assert.Equal(0D, CLN__STD.NTSCDec("1x"))
    Assert.Equal("", CLN__STD.NTSCStr(DBNull.Value))
    Assert.Equal(Date.MinValue, CLN__STD.NTSCDate("non una data"))
    Assert.Equal(Date.MinValue, CLN__STD.NTSCDate(DBNull.Value))
  End Sub

  <Fact>
  Public Sub ArrDblArrotondaLaMetaLontanoDaZero()
    ' The midpoint 0.125 goes to 0.13 and -0.125 to -0.13, away from zero; rounding to even would
    ' give 0.12.
    Assert.Equal(0.13D, CLN__STD.ArrDbl(0.125D, 2))
    Assert.Equal(-0.13D, CLN__STD.ArrDbl(-0.125D, 2))
  End Sub

  <Fact>
  Public Sub GestErrorScriveNelLogEMostraConLApplicazioneDellaFinestra()
    Dim oMenu As CLE__MENU = NuovoMenu()
    Dim frm As New FRM__MSG2
    ' The form is given the menu, so the message raised by GestError reaches the app's Errori
    ' list.
    frm.Init(oMenu, Nothing)
    ' A GUID in the name keeps each run's log file separate, and the Finally block deletes it.
    Dim strLog As String = IO.Path.Combine(CLN_DATA.DirDati(), "prova-" & Guid.NewGuid.ToString & ".log")
    Try
      ' GestError returns the exception's message, shows it as an error and writes the exception's
      ' type and message into the log.
      Assert.Equal("Guasto", CLN__STD.GestError(New InvalidOperationException("Guasto"), frm, "", "SytaVan", strLog, True))
      Assert.Equal("E:Guasto", Assert.Single(CType(oMenu.App, APPTEST).Errori))
      Assert.Contains("InvalidOperationException: Guasto", IO.File.ReadAllText(strLog))
    Finally
      frm.Dispose()
      IO.File.Delete(strLog)
    End Try
  End Sub

  <Fact>
  Public Sub NTSIstanziaDllDiceIlPercheNonCreaLEntity()
    Dim oEntity As Object = Nothing
    Dim strErrore As String = ""
    ' An unknown entity name yields False, with the reason put in strErrore rather than raised.
    Assert.False(CLN__STD.NTSIstanziaDll("", "", "BNXX", "BEXX", oEntity, strErrore))
    Assert.Equal("Entity sconosciuta: BEXX", strErrore)
  End Sub

  ' The notes of the seed's invoice as saved.
  Private Function NoteSalvate(ByVal oMenu As CLE__MENU) As String
    ' This reads the only D row of the saved TESTMAG table, which is the invoice every notes test
    ' opens.
    Return DatabaseSalvato(oMenu).Tables("TESTMAG").Select("tm_tipork = 'D'")(0)("tm_note").ToString
  End Function

  ' Chooses type, year and series (as typed) and closes the window with Esci.
  Private Sub ChiudiCon(ByVal frm As FRMVEFDIN, ByVal strTipo As String, ByVal strAnno As String, ByVal strSerie As String)
    frm.cbTipoDoc.SelectedValue = strTipo
    frm.edAnnoDoc.NTSTextDB = strAnno
    frm.edSerieDoc.NTSTextDB = strSerie
    ' Esci is the step that stores type, year and series for the next run.
    frm.tlbEsci.PerformClick()
  End Sub

  ' A key pressed and released in ctl, as Windows Forms receives it: the message filters first, then the
  ' control when none took it.
  Private Sub Premi(ByVal ctl As Control, ByVal tasto As Keys)
    ' WndProc is protected, so reflection is used to hand the message straight to the control.
    Dim miWndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    For Each nMsg As Integer In {&H100, &H102, &H101}          ' WM_KEYDOWN, WM_CHAR, WM_KEYUP
      ' Only Enter sends a WM_CHAR, with character code 13; keys such as F1 and F9 produce no
      ' character.
      If nMsg = &H102 AndAlso tasto <> Keys.Enter Then Continue For
      Dim m As Message = Message.Create(ctl.Handle, nMsg, New IntPtr(If(nMsg = &H102, 13, CInt(tasto))), IntPtr.Zero)
      ' When a registered message filter takes the message, the control never sees it, as in the
      ' real message loop.
      If Not Application.FilterMessage(m) Then miWndProc.Invoke(ctl, New Object() {m})
    Next
    Attendi()
  End Sub

End Class
