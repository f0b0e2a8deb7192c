' Toolbar and tab handlers that drive the document form: creating, opening, saving, deleting,
' restoring, printing and zooming, all through the business object oCleFdin and the dataset
' dsFdin. New and Open follow one sequence: Salva any pending work, check the user's allowed
' series, clear bindings, let oCleFdin fill dsFdin, AcceptChanges, bind TESTMAG to dcFdin and
' ELENCODDT to dcFdinDDT and the grid, then SetStato to editable. The flags bInLoadDoc and
' oCleFdin.bInUnload mark loading and deletion, and the tab handler returns at once while
' bInUnload is set. Print, PDF and exit run Salva first when saving is enabled, and a False result
' from Salva or RipristinaDocumento stops the action. The zoom and PVR handlers write a picked
' value back through NTSTextDB only when it differs from the field.
Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP
Imports SytaVan.CLN_DATASET
Imports SytaVan.CLN__CFG
Imports SytaVan.CLE__ZOOM
Imports SytaVan.CLE__CLDP

Partial Public Class FRMVEFDIN
    Inherits SytaVan.FRM__CHIL

#Region " Dichiarazioni "

    ' Collection e classi entity

#End Region

#Region "Tab"

    ''' <summary>
    ''' Fills the total quantity only when the third page (index 2) is shown and the tab control is
    ''' visible. A non-zero total is left alone, so the sum of ELENCODDT quantities is computed once
    ''' and recomputed only while the field still reads zero.
    ''' </summary>
    Public Overridable Sub tsFdin_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tsFdin.SelectedPageChanged
        Try
            ' bInUnload is set by tlbCancella_ItemClick around the delete, so page changes during
            ' deletion do nothing.
            If oCleFdin.bInUnload Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            If (Me.tsFdin.SelectedTabPageIndex = 2) And tsFdin.Visible Then
                If NTSCDec(Me.edTotQuant.Text) = 0 Then
                    ' The sum over the linked rows of ELENCODDT comes from oCleFdin and is shown
                    ' with the application's quantity format.
                    Me.edTotQuant.Text = Format(oCleFdin.CalcolaSommaQtaDTTCollegati(dsFdin.Tables("ELENCODDT")), oApp.FormatQta)
                End If
            End If
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "Dati Temporanei"

    ''' <summary>
    ''' Creates a new document for the type, year and series in the header. Any open work is saved
    ''' first, then the series restriction is applied, a number is taken from the numbering for the
    ''' mapped register, dsFdin is refilled and rebound, and the form is set to editable.
    ''' </summary>
    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick

        Dim nNumdoc As Integer = 0
        Dim strSoloSerie As String = ""
        Dim strTipoRegistro As String = ""

        Try
            ' A document was open: its number is not kept for the new one.
            Dim bDocAperto As Boolean = (nStatoForm <> STATO_DATA.NonEditabile)
            ' Salva returning False (refused or failed save) cancels the new document and leaves
            ' the current one in place.
            If Not Salva(-1, False) Then Exit Sub
            ' Resetting to "0" makes the later check fill the field from the numbering instead of
            ' reusing the old number.
            If bDocAperto Then edNumDoc.Text = "0"

            SetStato(STATO_DATA.NonEditabile, False)
            edSerieDoc.Text = edSerieDoc.Text.ToUpper
            ValidaLastControl()

            ' Se l'utente e' abilitato solo a certe serie di documenti, lo avviso e lo riporto sulla serie
            strSoloSerie = oMenu.GetSettingBus("BSVEFDIN", "OpzioniDocUt", ".", "SoloSerie", "?", cbTipoDoc.SelectedValue.ToString, "?")
            ' An empty setting is turned into a single blank so it can match a blank series. A
            ' result of "?" skips the check.
            If strSoloSerie = "" Then strSoloSerie = " "
            ' edSerieDoc was uppercased just above, so the comparison ignores case. On a mismatch
            ' the series is forced to the allowed one and the number is reset so it is taken from
            ' that series' numbering.
            If strSoloSerie <> "?" And strSoloSerie.ToUpper <> edSerieDoc.Text Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128733978388277000, "L'utente è abilitato a creare solo documenti di serie '|" & strSoloSerie.ToUpper & "|'"))
                edSerieDoc.Text = strSoloSerie.ToUpper
                edNumDoc.Text = "0"
            End If

            nNumdoc = NTSCInt(Me.edNumDoc.Text)
            strTipoRegistro = cbTipoDoc.SelectedValue
            ' The numbering register can differ from the document type: D and £ use A, K and ( use
            ' L, P uses S, and any other type uses its own code.
            Select Case cbTipoDoc.SelectedValue
                Case "D", "£"
                    strTipoRegistro = "A"
                Case "K", "("
                    strTipoRegistro = "L"
                Case "P"
                    strTipoRegistro = "S"
            End Select
            nNumdoc = oCleFdin.LegNuma(strTipoRegistro, edSerieDoc.Text, NTSCInt(Me.edAnnoDoc.Text))
            ' A zero number from LegNuma stops with a request to activate numbering, before any
            ' binding is touched.
            If nNumdoc = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222115000000, "Prima di creare un nuovo documento è necessario attivare la numerazione del documento"))
                Exit Sub
            End If
            ' A number typed by the user is kept. Only "0" is replaced, e.g. a fresh series whose
            ' numbering returns 57 gives edNumDoc "57".
            If Me.edNumDoc.Text = "0" Then Me.edNumDoc.Text = nNumdoc.ToString

            ' bInLoadDoc stays True from clearing the bindings until the new tables are bound. It
            ' is also reset on the failed NuovoDocumento path.
            bInLoadDoc = True
            Me.Cursor = Cursors.WaitCursor

            ' Se sono qui ho già superato controlli e warn per la mia uscita, riazzero valore previsto.
            oCleFdin.strLastTiporkRegistroDoc = cbTipoDoc.SelectedValue.ToString


            ' Bindings are removed before oCleFdin refills dsFdin, and Bindcontrols rebuilds them
            ' once TESTMAG is the source again.
            NTSFormClearDataBinding(Me)

            If NOT oCleFdin.NuovoDocumento(DittaCorrente, cbTipoDoc.SelectedValue.ToString, NTSCInt(Me.edAnnoDoc.Text), Me.edSerieDoc.Text, NTSCInt(Me.edNumDoc.Text)) Then
                bInLoadDoc = False
                Exit Sub
            End If

            ' Marks the freshly built rows as unchanged, so later change tracking in the DataSet
            ' sees only user edits.
            dsFdin.AcceptChanges()

            ' The header binds to TESTMAG and the grid of linked rows to ELENCODDT through its own
            ' binding source.
            dcFdin.DataSource = dsFdin.Tables("TESTMAG")
            Bindcontrols()

            dcFdinDDT.DataSource = dsFdin.Tables("ELENCODDT")
            grDDT.DataSource = dcFdinDDT

            bInLoadDoc = False

            ' Runs after bInLoadDoc is cleared, like SettaCampiValuta below.
            SetUnboundFiled(0)

            '' imposta lo stato dell'interfaccia grafica
            SetStato(STATO_DATA.Editabile, False)

            SettaCampiValuta()

            ' A document not yet saved cannot be deleted, and the document flow is only enabled by
            ' tlbApri_ItemClick.
            tlbCancella.Enabled = False

            InizProtocollo()

            edTm_datdoc.Focus()

            tlbFlussoDoc.Enabled = False

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Opens an existing document by type, year, series and number. Unlike New, a series outside
    ''' the user's allowed one is refused instead of corrected, and a zero number is rejected before
    ''' any data is touched.
    ''' </summary>
    Public Overridable Sub tlbApri_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApri.ItemClick

        Dim strSoloSerie As String = ""

        Try
            'Salvato documento se necessario
            If Not Salva(-1, False) Then Exit Sub

            SetStato(STATO_DATA.NonEditabile, False) ' (vede che non e' in modifica e quindi non fa niente)

            edSerieDoc.Text = edSerieDoc.Text.ToUpper
            ValidaLastControl()

            ' Se l'utente e' abilitato solo a certe serie di documenti, lo avviso e non lo faccio accedere
            strSoloSerie = oMenu.GetSettingBus("BSVEFDIN", "OpzioniDocUt", ".", "SoloSerie", "?", cbTipoDoc.SelectedValue.ToString, "?")
            If strSoloSerie = "" Then strSoloSerie = " "
            ' Same series rule as in tlbNuovo_ItemClick, but here the open is simply stopped.
            If strSoloSerie <> "?" And strSoloSerie.ToUpper <> edSerieDoc.Text Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128733978416201000, "L'utente è abilitato a modificare solo documenti di serie '|" & strSoloSerie.ToUpper & "|'"))
                Exit Sub
            End If

            If NTSCInt(Me.edNumDoc.Text) = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222115312500, "Prima di aprire un nuovo documento è necessario indicare il numero del documento"))
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            bInLoadDoc = True

            ' Se sono qui ho già superato controlli e warn per la mia uscita, riazzero valore previsto.
            oCleFdin.strLastTiporkRegistroDoc = cbTipoDoc.SelectedValue.ToString

            NTSFormClearDataBinding(Me)

            ' ApriDoc fills dsFdin. A False result or an empty TESTMAG both end the load with
            ' bInLoadDoc reset, and only an empty TESTMAG shows the not-found message.
            If Not oCleFdin.ApriDoc(DittaCorrente, False, cbTipoDoc.SelectedValue.ToString, NTSCInt(Me.edAnnoDoc.Text), Me.edSerieDoc.Text, NTSCInt(Me.edNumDoc.Text), dsFdin) Then
                bInLoadDoc = False
                Exit Sub
            End If

            dsFdin.AcceptChanges()

            If dsFdin.Tables("TESTMAG").Rows.Count = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222115468750, "Non è stato trovato nessun documento con le caratteristiche richieste"))
                bInLoadDoc = False
                Exit Sub
            End If

            dcFdin.DataSource = dsFdin.Tables("TESTMAG")
            Bindcontrols()

            dcFdinDDT.DataSource = dsFdin.Tables("ELENCODDT")
            ' Positions the header binding on the first TESTMAG row before the grid is attached.
            dcFdin.MoveFirst()
            grDDT.DataSource = dcFdinDDT
            SetUnboundFiled(0)

            '' imposta lo stato dell'interfaccia grafica
            SetStato(STATO_DATA.Editabile, False)

            SettaCampiValuta()

            ' Inserito controllo su blocco salvataggio per documenti gestiti con controllo totali provvigioni calcolate.
            If oCleFdin.bDocNonModificabile Then
                tlbSalva.Enabled = False
                tlbCancella.Enabled = False
            End If

            bInLoadDoc = False

            ' Totals are recalculated after bInLoadDoc is cleared, then the change flag is reset
            ' so opening alone does not count as an edit.
            oCleFdin.CalcolaTotali(False)

            oCleFdin.bHasChanges = False
            If oCleFdin.dttET.Rows.Count > 0 Then
                ' Exception to that reset: when the first dttET row has tm_flagiva_1 = "S" the
                ' document is treated as changed right after opening.
                If NTSCStr(oCleFdin.dttET.Rows(0).Item("tm_flagiva_1")).ToUpper = "S" Then
                    oCleFdin.bHasChanges = True
                End If
            End If

            tlbFlussoDoc.Enabled = True

        Catch ex As Exception
            bInLoadDoc = False
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Saves through the shared Salva routine. Its result is not used here.
    ''' </summary>
    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Salva(-1, False)
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the open document after confirmation. The question gets an extra note when
    ''' oCleFdin.ChiamaPnfa is set and ckTm_flprov is checked.
    ''' </summary>
    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick

        Dim strDomanda As String = ""
        Dim dlgRes As DialogResult

        Try
            strDomanda = oApp.Tr(Me, 127791958837031250, "Cancellare il documento?") & vbCrLf
            If oCleFdin.ChiamaPnfa Then
                If ckTm_flprov.Checked Then
                    strDomanda = strDomanda & vbCrLf & oApp.Tr(Me, 130415988402832301, "Dovrà essere rieseguita l'estrazione delle provvigioni per rimuovere dall'archivio i dati di questo documento")
                End If
            End If

            ' Yes is the default button. Only No and Yes are handled, so any other result does
            ' nothing.
            dlgRes = oApp.MsgBoxInfoYesNo_DefYes(strDomanda)
            Select Case dlgRes
                Case DialogResult.No
                    Exit Sub
                Case DialogResult.Yes
                    ' bInUnload is raised for the whole SalvaDocumento("D") call. If that call
                    ' fails the handler exits, and the Finally block lowers the flag on every
                    ' path.
                    oCleFdin.bInUnload = True
                    Me.Cursor = Cursors.WaitCursor
                    If Not oCleFdin.SalvaDocumento("D") Then Exit Sub
                    oCleFdin.bInUnload = False
                    SetStato(STATO_DATA.NonEditabile, False)
                    ' After deletion the form returns to the key fields with the number reset and
                    ' selected, ready for the next document.
                    Me.edNumDoc.Text = "0"
                    Me.edNumDoc.SelectAll()
            End Select

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        Finally
            oCleFdin.bInUnload = False
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Delegates to RipristinaDocumento. Its Boolean result matters only in tlbEsci_ItemClick.
    ''' </summary>
    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Try

            RipristinaDocumento()

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ' override del pulsante di zoom
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick

        ' The zoom opened depends on which control has focus, checked in order: account,
        ' destination, number or type, series, CAB, and otherwise the standard zoom for the
        ' current control.
        Dim ctrCurrent As Control = Nothing
        Dim myZoomPar As New CLE__PATB

        Try

            If edTm_conto.Focused Then
                SetFastZoom(edTm_conto.Text, myZoomPar)
                NTSZOOM.strIn = edTm_conto.Text
                myZoomPar.bVisGriglia = True
                myZoomPar.bTipoProposto = True
                ' Stabilisco il tipo d'anagrafica in oggetto per visualizzare solo quelli che mi servono.
                myZoomPar.nMastro = 0
                ' Reads the first TESTMAG row, so this branch needs a loaded header. Issued
                ' documents show customers ("C"), the others suppliers ("F"), with nMastro set to
                ' 0.
                If oCleFdin.IsDocumentoEmesso(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString) Then
                    myZoomPar.strTipo = "C"
                Else
                    myZoomPar.strTipo = "F"
                End If
                NTSZOOM.ZoomStrIn("ZOOMANAGRA", DittaCorrente, myZoomPar)
                ' Writing through NTSTextDB only on a changed value leaves an unchanged code
                ' untouched.
                If NTSZOOM.strIn <> edTm_conto.Text Then edTm_conto.NTSTextDB = NTSZOOM.strIn

            ElseIf edTm_coddest.Focused Or edTm_coddest2.Focused Then

                If edTm_coddest.Focused Then
                    SetFastZoom(edTm_coddest.Text, myZoomPar)
                    NTSZOOM.strIn = edTm_coddest.Text
                Else
                    SetFastZoom(edTm_coddest2.Text, myZoomPar)
                    NTSZOOM.strIn = edTm_coddest2.Text
                End If
                ' Destinations are filtered on the account held by oCleFdin, not on the text of
                ' edTm_conto.
                myZoomPar.lContoCF = oCleFdin.lContoCF
                NTSZOOM.ZoomStrIn("ZOOMDESTDIV", DittaCorrente, myZoomPar)
                If edTm_coddest.Focused Then
                    If NTSZOOM.strIn <> edTm_coddest.Text Then edTm_coddest.NTSTextDB = NTSZOOM.strIn
                Else
                    If NTSZOOM.strIn <> edTm_coddest2.Text Then edTm_coddest2.NTSTextDB = NTSZOOM.strIn
                End If
            ElseIf edNumDoc.Focused Or cbTipoDoc.Focused Then
                ' Evito gestione zoom su documenti già caricati.
                If tsFdin.Visible Then Exit Sub
                ' The document list is filtered by type, series and year from the key fields. An
                ' empty strIn after the zoom means nothing was picked.
                myZoomPar.nTipologia = 1
                myZoomPar.strTipo = cbTipoDoc.SelectedValue.ToString
                myZoomPar.strAlfpar = edSerieDoc.Text
                myZoomPar.nAnno = NTSCInt(edAnnoDoc.Text)
                NTSZOOM.strIn = ""
                NTSZOOM.ZoomStrIn("ZOOMDOCUMENTI", DittaCorrente, myZoomPar)
                If NTSZOOM.strIn = "" Then Exit Sub
                ' The chosen series and number come back in myZoomPar, not in strIn. The open
                ' handler is then called directly with a Nothing event argument, which it does not
                ' read.
                edSerieDoc.Text = myZoomPar.strAlfpar
                edNumDoc.Text = myZoomPar.lNumpar.ToString
                ' Una volta che ho scelto quale documento lanciare, effettuo l'apertura.
                tlbApri_ItemClick(Me, Nothing)
            ElseIf edSerieDoc.Focused Then
                ' The series zoom needs the year. It travels in lContoCF, while strDescr carries
                ' the document type.
                If NTSCInt(edAnnoDoc.Text) = 0 Then
                    oApp.MsgBoxInfo(oApp.Tr(Me, 130512728416683717, "Indicare prima l'anno"))
                    Exit Sub
                End If
                SetFastZoom(edSerieDoc.Text, myZoomPar)
                myZoomPar.strDescr = NTSCStr(cbTipoDoc.SelectedValue)
                myZoomPar.lContoCF = NTSCInt(edAnnoDoc.Text)
                NTSZOOM.strIn = ""
                NTSZOOM.ZoomStrIn("ZOOMSERIE", DittaCorrente, myZoomPar)
                ' This zoom returns its choice in strOut. An empty strOut leaves the series
                ' unchanged.
                If myZoomPar.strOut <> "" Then edSerieDoc.NTSTextDB = myZoomPar.strOut
            ElseIf edTm_cab.Focused Then
                SetFastZoom(edTm_cab.Text, myZoomPar)
                ' The CAB list is restricted to the bank code currently in edTm_abi, passed
                ' through strDescr.
                myZoomPar.strDescr = edTm_abi.Text
                NTSZOOM.strIn = ""
                NTSZOOM.ZoomStrIn("ZOOMABICAB", DittaCorrente, myZoomPar)
                If NTSZOOM.strIn = "" Then Exit Sub
                If NTSZOOM.strIn <> edTm_cab.Text Then edTm_cab.NTSTextDB = NTSZOOM.strIn

            Else ' richiamo lo zoom standard
                ' The standard zoom runs only when a zoom-enabled control is found.
                ctrCurrent = NTSFindControlForZoom()
                If ctrCurrent Is Nothing Then Exit Sub
                NTSCallStandardZoom()
            End If

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub

    ''' <summary>
    ''' Prints the document with Stampa(1). Without save rights a new document cannot be printed.
    ''' With save rights the document is flagged as changed before Salva, so printing always goes
    ''' through a save, and a False save stops the print.
    ''' </summary>
    Public Overridable Sub tlbStampa_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampa.ItemClick
        Try

            ' Impedisco di stampare un nuovo documento se non posso salvarlo.
            If Not tlbSalva.Enabled And oCleFdin.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128733978506595000, "Impossibile stampare un nuovo documento non possedendo i privilegi di salvataggio."))
                Exit Sub
            End If

            If tlbSalva.Enabled Then

                oCleFdin.bHasChanges = True
                If Not Salva(-1, False) Then Exit Sub
            End If

            Stampa(1)

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub

    ''' <summary>
    ''' Same flow as tlbStampa_ItemClick, but calls Stampa with 0.
    ''' </summary>
    Public Overridable Sub tlbStampaVideo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaVideo.ItemClick
        Try

            ' Impedisco di stampare un nuovo documento se non posso salvarlo.
            If Not tlbSalva.Enabled And oCleFdin.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128733978564159000, "Impossibile stampare un nuovo documento non possedendo i privilegi di salvataggio."))
                Exit Sub
            End If

            If tlbSalva.Enabled Then
                oCleFdin.bHasChanges = True
                If Not Salva(-1, False) Then Exit Sub
            End If

            Stampa(0)

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
    End Sub

    ''' <summary>
    ''' Prepares a PDF run: same save rules as printing, then a parameter table and a
    ''' record-selection formula are handed to the FRMPDGENP child through a CLE__CLDP object.
    ''' </summary>
    Public Overridable Sub tlbStampaPdf_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaPdf.ItemClick

        Dim cleDati As CLE__CLDP = Nothing
        Dim strFormula As String = ""
        Dim strFormulaRek As String = ""
        Dim strDynaView As String = ""
        Dim strKeyRead As String = ""
        Dim dttRek As New DataTable
        Dim strNumCliPvr As String = ""
        Dim nStep As Integer = 0

        Try

            ' Impedisco di stampare un nuovo documento se non posso salvarlo.
            If Not tlbSalva.Enabled And oCleFdin.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128733978583035000, "Impossibile stampare un nuovo documento non possedendo i privilegi di salvataggio."))
                Exit Sub
            End If

            If tlbSalva.Enabled Then
                oCleFdin.bHasChanges = True
                If Not Salva(-1, False) Then Exit Sub
            End If

            strDynaView = oCleFdin.GetQueryStampaPdf
            ' The key is a copy of the query, so the empty check in practice tests only the query
            ' from GetQueryStampaPdf.
            strKeyRead = strDynaView
            If strDynaView = "" Or strKeyRead = "" Then Exit Sub

            ' Parameter rows of name plus one typed value (number, string or date), with Nothing
            ' as the default for every column.
            dttRek.Columns.Add("name", GetType(String))
            dttRek.Columns.Add("num", GetType(Decimal))
            dttRek.Columns.Add("str", GetType(String))
            dttRek.Columns.Add("data", GetType(DateTime))
            dttRek.Columns("name").DefaultValue = Nothing
            dttRek.Columns("num").DefaultValue = Nothing
            dttRek.Columns("str").DefaultValue = Nothing
            dttRek.Columns("data").DefaultValue = Nothing
            dttRek.AcceptChanges()

            ' Inserisco gestione NumCliPvr
            If dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString = "D" Then
                strNumCliPvr = ""
                If oCleFdin.bGestPVR Then ' Cambia solo se gestita pvr
                    strNumCliPvr = oMenu.GetSettingBus("OPZIONI", ".", ".", "NsNumCliPVR", "", " ", "")

                    ' Left-pads to six digits, e.g. "1234" becomes "001234". A value of six or
                    ' more characters is not changed, since the loop then runs zero times.
                    For nStep = 1 To 6 - Len(strNumCliPvr)
                        strNumCliPvr = "0" & strNumCliPvr
                    Next
                    ' The prefix depends on whether tm_valuta is zero and whether the current
                    ' currency is EUR: "03" for zero with EUR or non-zero without EUR, "01"
                    ' otherwise. The check digit is then computed on prefix plus number, e.g.
                    ' "03001234".
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) = 0 Then
                        ' valuta natia
                        strNumCliPvr = IIf(oApp.ValutaCorrente = "EUR", "03", "01").ToString() & strNumCliPvr
                    Else ' Valuta estera
                        strNumCliPvr = IIf(oApp.ValutaCorrente = "EUR", "01", "03").ToString() & strNumCliPvr
                    End If
                    strNumCliPvr = strNumCliPvr & calcolaPVRCheck(strNumCliPvr)
                End If
                ' Only type "D" documents get a NUMCLIPVR row. Without PVR management its value is
                ' empty.
                dttRek.Rows.Add("NUMCLIPVR", Nothing, strNumCliPvr, Nothing)
            End If
            oCleFdin.ParametriStampaPdf(dttRek)


            ' Filters on the current company and excludes mm_stasino values N and B. Year, number,
            ' series and type stay as |anno|, |numero|, |serie| and |tipork| markers, not values.
            strFormula = "{testmag.codditt} = '" & DittaCorrente & "' AND {MOVMAG.mm_stasino}<> 'N' AND {movmag.mm_stasino} <> 'B' AND {testmag.tm_anno} = |anno| AND {testmag.tm_numdoc} = |numero| AND {testmag.tm_serie} = |serie| AND {testmag.tm_tipork} = |tipork|"
            ' With bUsaKeyMag the formula also ties KEYMAG to the movement's warehouse. The same
            ' text is used as both main and secondary formula.
            If oCleFdin.bUsaKeyMag = True Then strFormula = strFormula & " AND {KEYMAG.km_magaz} = {MOVMAG.mm_magaz}"
            strFormulaRek = strFormula
            cleDati = New CLE__CLDP
            cleDati.Ditta = DittaCorrente
            cleDati.strPar1 = "BSVEFDIN"
            cleDati.strPar2 = strFormula
            cleDati.strPar3 = strFormulaRek
            cleDati.strPar4 = strDynaView
            cleDati.strPar5 = strKeyRead
            cleDati.strParam = "Stampa Fattura differita"
            cleDati.ctlPar1 = Me
            cleDati.ctlPar2 = dttRek
            cleDati.bPar5 = False
            ' bPar4 is cleared before the run, so only the child can ask for the paper print that
            ' follows.
            cleDati.bPar4 = False

            oMenu.RunChild("SytaVan", "FRMPDGENP", "", DittaCorrente, "", "BNPDGENP", cleDati, "", True, True)

            If cleDati.bPar4 Then Stampa(1)

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        '' help attivato: il tasto F1 passa alla form (SendKeys non arriva a nessuna finestra sotto Mono senza window manager)
        OnKeyDown(New KeyEventArgs(Keys.F1))
    End Sub

    ''' <summary>
    ''' Closes the form only after a successful Salva (with True as second argument, unlike the
    ''' other calls) when saving is enabled, or after RipristinaDocumento when it is not. A False
    ''' result keeps the form open.
    ''' </summary>
    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Try

            If tlbSalva.Enabled Then
                If Not Salva(-1, True) Then Exit Sub
            Else
                If Not RipristinaDocumento() Then Exit Sub
            End If

            SetStato(STATO_DATA.NonEditabile, False)

            '' esco dalla pagina
            Me.Close()


        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub

    Public Overridable Sub tlbImpostaStampante_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbImpostaStampante.ItemClick
        oMenu.ReportImposta(Me)
    End Sub

    Public Overridable Sub tlbFlussoDoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbFlussoDoc.ItemClick
        Dim strParam As String = ""
        Try

            ' Builds the fixed-width key for document flow navigation: type and series padded to
            ' at least one character, year to 4, number and account to 9 zeros, date to 10 blanks.
            ' E.g. year "25" and number "123" give "0025" and "000000123". PadLeft never shortens
            ' longer values.
            strParam = "APRI;" & _
                NTSCStr(cbTipoDoc.SelectedValue).PadLeft(1, " "c) & ";" & _
                NTSCStr(edAnnoDoc.Text).PadLeft(4, "0"c) & ";" & _
                NTSCStr(edSerieDoc.Text).PadLeft(1, " "c) & ";" & _
                NTSCStr(edNumDoc.Text).PadLeft(9, "0"c) & ";" & _
                NTSCStr(edTm_conto.Text).PadLeft(9, "0"c) & ";" & _
                NTSCStr(edTm_datdoc.Text).PadLeft(10, " "c) & _
                ";000000000;0000;0000; ;000000000;0000;4"

            ' The key is passed as a string parameter to the child opened by oMenu.RunChild.
            oMenu.RunChild("BS__FLDO", "CLS__FLDO", oApp.Tr(Me, 129451786176573691, "Navigazione Documentale"), DittaCorrente, "", "", Nothing, strParam, True, True)

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbZoomBanche_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoomBanche.ItemClick
        Dim myZoomPar As New CLE__PATB
        Try
            ' Prima la banca (ABI), poi la sua filiale (CAB): la testata prende codici e descrizioni
            NTSZOOM.strIn = edTm_abi.Text
            ' The ABI zoom uses the table bound to edTm_abi. If the resulting code is zero, the
            ' CAB step is skipped.
            NTSZOOM.ZoomStrIn(CLN_DATA.NomeTabella(edTm_abi.NTSTabe), DittaCorrente, myZoomPar)
            If NTSZOOM.strIn <> edTm_abi.Text Then edTm_abi.NTSTextDB = NTSZOOM.strIn
            If NTSCInt(edTm_abi.Text) = 0 Then Exit Sub
            ' The chosen ABI is passed in strDescr to filter the CAB list.
            myZoomPar.strDescr = edTm_abi.Text
            NTSZOOM.strIn = edTm_cab.Text
            NTSZOOM.ZoomStrIn("ZOOMABICAB", DittaCorrente, myZoomPar)
            If NTSZOOM.strIn <> edTm_cab.Text Then edTm_cab.NTSTextDB = NTSZOOM.strIn

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbImportaPVR_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbImportaPVR.ItemClick
        Dim FrmMsg As FRM__MSG2 = Nothing
        Dim strPVR As String = ""
        Try
            ' A modal message form is reused as an input box: zoom hidden, text editable. It is
            ' disposed in Finally on every path.
            FrmMsg = NTSNewFormModal("FRM__MSG2")
            FrmMsg.Init(oMenu, Nothing, DittaCorrente, Nothing)
            FrmMsg.cmdZoom.Visible = False
            FrmMsg.edMess.ReadOnly = False
            FrmMsg.Text = oApp.Tr(Me, 130415988402832309, "Riferimento PVR del fornitore")
            If FrmMsg.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' All spaces are removed before validation, e.g. "12 345 6" becomes "123456": the
            ' check is then computed on "12345" and compared with "6".
            strPVR = FrmMsg.edMess.Text.Replace(" ", "").Trim
            If strPVR = "" Then Exit Sub

            ' L'ultima cifra e' il controllo (modulo 10 ricorsivo) delle precedenti
            If Not IsNumeric(strPVR) OrElse strPVR.Length < 2 OrElse calcolaPVRCheck(strPVR.Substring(0, strPVR.Length - 1)) <> strPVR.Substring(strPVR.Length - 1) Then
                oApp.MsgBoxErr(oApp.Tr(Me, 130415988402832310, "Riferimento PVR |" & strPVR & "| non valido: cifra di controllo errata"))
                Exit Sub
            End If
            ' Only a validated reference reaches the field.
            edTm_riferim.NTSTextDB = strPVR

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not FrmMsg Is Nothing Then FrmMsg.Dispose()
        End Try
    End Sub

    Public Overridable Sub tlbEmail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEmail.ItemClick
        Try
            ' The email archive and associated-objects handlers both pass the same key from
            ' ChiaveDocumento.
            oMenu.RunChild("SytaVan", "FRMEMAIL", oApp.Tr(Me, 130415988402832311, "Archivio e-mail"), DittaCorrente, "", "", Nothing, ChiaveDocumento(), True, True)
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbOggettiAssociati_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbOggettiAssociati.ItemClick
        Try
            oMenu.RunChild("SytaVan", "FRMOGGAS", oApp.Tr(Me, 130415988402832312, "Oggetti associati"), DittaCorrente, "", "", Nothing, ChiaveDocumento(), True, True)
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' La chiave del documento aperto: tipo;anno;serie;numero
    Public Overridable Function ChiaveDocumento() As String
        ' The parts are joined unpadded, unlike the fixed-width key built for document flow.
        Return NTSCStr(cbTipoDoc.SelectedValue) & ";" & edAnnoDoc.Text & ";" & edSerieDoc.Text & ";" & edNumDoc.Text
    End Function


#End Region


End Class
