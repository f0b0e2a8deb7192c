' Drives the toolbar of a document form: creating, opening, saving, deleting, restoring, zooming,
' printing (report, screen, PDF) and opening document navigation, with the work done by the entity
' oCleFdin on the dataset dsFdin. SetStato switches the form between key entry (NonEditabile) and
' an open document (Editabile), and tsFdin.Visible serves as the "document open" test read by
' Salva, RipristinaDocumento, OperazioneConsentita, BloccaSbloccaControlli and the zoom handler.
' Every handler that replaces the document first calls Salva and stops if it returns False.
' Loading then clears the bindings, lets the entity fill dsFdin, and rebinds dcFdin to TESTMAG and
' dcFdinDDT to ELENCODDT before switching to Editabile. Printing saves first, then Stampa builds
' the report selection from TESTMAG row 0.
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__STD
Imports SytaVan.CLE__APP
Imports SytaVan.CLE__XLS
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__STPR
Imports SytaVan.CLE__TAG
Imports SytaVan.CLS__FLDO

Partial Public Class FRMVEFDIN_F
    Inherits SytaVan.FRM__CHIL

    ''' <summary>
    ''' Uusato per creare un nuovo documento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        ' nNumDoc ends up holding the number proposed by the entity's numbering, which is only
        ' used when the form's number field is "0".
        Dim nNumDoc As Integer = 0
        Dim strSoloSerie As String = ""
        Dim strTipork As String = ""
        Try

            ' A document was open: its number is not kept for the new one.
            Dim bDocAperto As Boolean = Me.tsFdin.Visible
            ' Salva returns True when no document is open or nothing changed; a False result
            ' (cancelled or failed save) stops the request and leaves the form unchanged.
            If Not Salva() Then Exit Sub
            ' bDocAperto was read before Salva because Salva can call SetStato(NonEditabile),
            ' which hides tsFdin; resetting the number to "0" makes the code below fetch a free
            ' number instead of reusing the old document's one.
            If bDocAperto Then edNumDoc.Text = "0"
            SetStato(STATO_DATA.NonEditabile)
            'Imposto a maiuscolo la serire
            edSerieDoc.Text = edSerieDoc.Text.ToUpper
            ' Pushes the value of the control being edited before the series and number are read.
            ValidaLastControl()

            ' Per-user option SoloSerie for the chosen document type; the default "?" means no
            ' series restriction, as the test below shows.
            strSoloSerie = oMenu.GetSettingBus("BSVEFDIN", "OpzioniDocUt", ".", "SoloSerie", "?", cbTipoDoc.SelectedValue.ToString, "?")

            ' An empty setting becomes a single space, so it is compared as the blank series
            ' instead of being skipped; e.g. setting "" with series "A" gives " " <> "A", so the
            ' message appears and the series is forced to " ".
            If strSoloSerie = "" Then strSoloSerie = " "
            ' For a new document a mismatching series is replaced, not refused, and the number
            ' goes back to "0" so a number is taken for the forced series.
            If strSoloSerie <> "?" And strSoloSerie.ToUpper <> edSerieDoc.Text Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128733978388277000, "L'utente è abilitato a creare solo documenti di serie '|" & strSoloSerie.ToUpper & "|'"))
                edSerieDoc.Text = strSoloSerie.ToUpper()
                edNumDoc.Text = "0"

            End If

            ' Se il numero documento è forzato prendo quello, altrimento ne cerco uno libero.
            nNumDoc = NTSCInt(edNumDoc.Text)

            'in base al tipo di documento scelto seleziono il tipork giusto da passare al CLEDFDIN
            ''A' 'D' '(' 'K'
            ''L' '£'
            strTipork = cbTipoDoc.SelectedValue
            ' Maps the form's document type to the type used for numbering: "D" and "£" become
            ' "A", "K" and "(" become "L", "P" becomes "S"; any other value passes through
            ' unchanged, as strTipork was set from SelectedValue just above.
            Select Case cbTipoDoc.SelectedValue
                Case "D", "£" ' Fatture
                    strTipork = "A"
                Case "K", "(" ' Ordini
                    strTipork = "L"
                Case "P"
                    strTipork = "S"
            End Select
            ' LegNuma returns the next number for that type, series and year; 0 is taken as
            ' "numbering not set up" and stops creation.
            nNumDoc = oCleFdin.LegNuma(strTipork, edSerieDoc.Text, NTSCInt(edAnnoDoc.Text))

            If nNumDoc = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222115000000, "Prima di creare un nuovo documento è necessario attivare la numerazione del documento"))
                Exit Sub
            End If

            ' A number typed by the user is kept; only "0" is replaced, e.g. LegNuma returning 125
            ' turns "0" into "125", while "40" stays 40.
            If edNumDoc.Text = "0" Then edNumDoc.Text = nNumDoc.ToString


            ' bInLoadDoc marks the rebuild of the dataset and bindings; both exits below reset it.
            bInLoadDoc = True
            Cursor = Cursors.WaitCursor

            ' The type is stored on the entity before it creates the document.
            oCleFdin.strLastTiporkRegistroDoc = cbTipoDoc.SelectedValue.ToString

            ' Bindings are cleared before the entity rewrites the tables, so controls are not left
            ' bound to rows being replaced.
            NTSFormClearDataBinding(Me)

            If Not oCleFdin.NuovoDocumento(DittaCorrente, cbTipoDoc.SelectedValue.ToString, _
                                 NTSCInt(edAnnoDoc.Text), edSerieDoc.Text, NTSCInt(edNumDoc.Text)) Then
                bInLoadDoc = False
                Exit Sub
            End If

            ' Marks the freshly created rows as unchanged, so change tracking starts from the new
            ' document.
            dsFdin.AcceptChanges()


            ' DataSource must be set before Bindcontrols, which binds the header controls through
            ' dcFdin.
            dcFdin.DataSource = dsFdin.Tables("TESTMAG")
            Bindcontrols()

            ' The DDT grid gets its own binding source on the ELENCODDT table.
            dcFdinDDT.DataSource = dsFdin.Tables("ELENCODDT")
            grDDT.DataSource = dcFdinDDT

            bInLoadDoc = False

            ' The unbound total fields start at zero for a new document.
            SetUnboundFiled(0)

            ' Locks the key fields and shows tsFdin, which from now on tells the other methods
            ' that a document is open.
            SetStato(STATO_DATA.Editabile)

            ' Setta i controlli sulle valute
            SettaCampiValuta()

            ' Non si può subito cancellare 
            tlbCancella.Enabled = False

            ' Effettua eventuali valorizzazioni dopo il protocollo
            InizProtocollo()

            ' Input starts from the document date.
            edTm_datdoc.Focus()

            ' Disabilito il pulsante del flusso
            tlbFlussoDoc.Enabled = False

        Catch ex As Exception
            ' Errors are reported through GestError; the Finally block restores the cursor on
            ' every path.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Carica un documento per iniziare le modifiche
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub tlbApri_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApri.ItemClick
        Dim strSoloSerie As String = ""

        Try

            ' Same rule as for a new document: a cancelled or failed save aborts the opening.
            If Not Salva() Then Exit Sub

            SetStato(STATO_DATA.NonEditabile)

            'Imposto a maiuscolo la serire
            edSerieDoc.Text = edSerieDoc.Text.ToUpper
            ValidaLastControl()

            ' Same SoloSerie option as in tlbNuovo_ItemClick, but for an existing document a
            ' series mismatch refuses the opening instead of forcing the series.
            strSoloSerie = oMenu.GetSettingBus("BSVEFDIN", "OpzioniDocUt", ".", "SoloSerie", "?", cbTipoDoc.SelectedValue.ToString, "?")

            If strSoloSerie = "" Then strSoloSerie = " "

            If strSoloSerie <> "?" And strSoloSerie.ToUpper <> edSerieDoc.Text Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128733978416201000, "L'utente è abilitato a modificare solo documenti di serie '|" & strSoloSerie.ToUpper & "|'"))
                Exit Sub
            End If

            ' Opening needs a specific number; 0 means no document was chosen.
            If NTSCInt(edNumDoc.Text) = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222115312500, "Prima di aprire un nuovo documento è necessario indicare il numero del documento"))
                Exit Sub
            End If


            Cursor = Cursors.WaitCursor
            bInLoadDoc = True
            ' The type is stored on the entity before loading, as in tlbNuovo_ItemClick.
            oCleFdin.strLastTiporkRegistroDoc = cbTipoDoc.SelectedValue.ToString

            NTSFormClearDataBinding(Me)

            ' ApriDoc fills dsFdin for the given type, year, series and number; on failure the
            ' form remains in key entry.
            If Not oCleFdin.ApriDoc(DittaCorrente, False, cbTipoDoc.SelectedValue.ToString, _
                                    NTSCInt(edAnnoDoc.Text), edSerieDoc.Text, NTSCInt(edNumDoc.Text), dsFdin) Then
                bInLoadDoc = False
                Exit Sub
            End If

            dsFdin.AcceptChanges()

            ' An empty TESTMAG table means no document matched the key; the form stays in key
            ' entry.
            If dsFdin.Tables("TESTMAG").Rows.Count = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222115468750, "Non è stato trovato nessun documento con le caratteristiche richieste"))
                bInLoadDoc = False
                Exit Sub
            End If

            dcFdin.DataSource = dsFdin.Tables("TESTMAG")
            Bindcontrols()

            dcFdinDDT.DataSource = dsFdin.Tables("ELENCODDT")
            ' Positions the header binding on the loaded header row before the DDT grid is bound.
            dcFdin.MoveFirst()
            grDDT.DataSource = dcFdinDDT

            SetUnboundFiled(0)

            SetStato(STATO_DATA.Editabile)

            ' Setta i controlli sulle valute
            SettaCampiValuta()

            'Se il documento non è modificabile
            If oCleFdin.bDocNonModificabile Then
                ' With a locked document save and delete stay disabled; the print handlers then
                ' skip Salva and print what is stored.
                tlbSalva.Enabled = False
                tlbCancella.Enabled = False
            End If

            bInLoadDoc = False
            'Se è COMPILATA la pagina delle imposte significa che il documento è stato controllato
            'quindi pongo bHasChanges a True per poter effettuare le SELECT all'interno della commit
            'e quindi a mie tabelle temporanee i dati
            oCleFdin.CalcolaTotali(False)
            ' The flag is cleared after the recalculation so that opening alone leaves no pending
            ' change for Salva, except in the case tested below.
            oCleFdin.bHasChanges = False
            If oCleFdin.dttET.Rows.Count > 0 Then
                ' E.g. tm_flagiva_1 = "s" becomes "S", so bHasChanges is True and a later Salva
                ' stores the document even without user edits.
                If NTSCStr(oCleFdin.dttET.Rows(0)("tm_flagiva_1")).ToUpper = "S" Then
                    oCleFdin.bHasChanges = True
                End If
            End If

            ' Document navigation is available only for a document that exists, unlike a new one
            ' where it is disabled.
            tlbFlussoDoc.Enabled = True

        Catch ex As Exception
            ' Reset here too because the load can fail after the flag was set.
            bInLoadDoc = False
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            ' The result of Salva is not used; a failed save only leaves the flags as they were.
            Salva()

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Cancella un documento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Dim Risposta As DialogResult
        Dim strMsg As String = ""
        Try
            ' Delete needs an open document that the entity does not lock.
            If Not OperazioneConsentita() Then Exit Sub

            strMsg = oApp.Tr(Me, 127791958837031250, "Cancellare il documento?") & vbCrLf
            ' When the entity says ChiamaPnfa and the document's commission flag is checked, the
            ' question also warns that commission extraction must be run again.
            If oCleFdin.ChiamaPnfa() Then
                If ckTm_flprov.Checked Then
                    strMsg = strMsg & vbCrLf & oApp.Tr(Me, 130415988402832301, "Dovrà essere rieseguita l'estrazione delle provvigioni per rimuovere dall'archivio i dati di questo documento")
                End If
            End If
            Risposta = oApp.MsgBoxInfoYesNo_DefYes(strMsg)

            Select Case Risposta ' Cancellamento del documento
                Case DialogResult.Yes
                    ' bInUnload is True only while the delete runs; the Finally block also resets
                    ' it when SalvaDocumento fails and the handler exits.
                    oCleFdin.bInUnload = True
                    Cursor = Cursors.WaitCursor

                    ' Mode "D" asks the entity to delete, where Salva uses "S" to save.
                    If Not oCleFdin.SalvaDocumento("D") Then
                        Exit Sub
                    End If

                    oCleFdin.bInUnload = False

                    ' After deleting, the form returns to key entry with number 0, ready for the
                    ' next key.
                    SetStato(STATO_DATA.NonEditabile)
                    edNumDoc.Text = "0"
                    edNumDoc.SelectAll()

                Case DialogResult.No
                Case Else
            End Select

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        Finally
            oCleFdin.bInUnload = False
            Cursor = Cursors.Default
        End Try

    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Try
            RipristinaDocumento()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        Dim ctrCurrent As System.Windows.Forms.Control = Nothing
        Dim cleParam As New CLE__PATB
        Try

            ' The zoom opened depends on which control has focus; the branches are tested in order
            ' and the first match wins.
            If edTm_conto.Focused Then
                SetFastZoom(edTm_conto.Text, cleParam)
                NTSZOOM.strIn = edTm_conto.Text
                cleParam.bVisGriglia = True
                cleParam.bTipoProposto = True
                cleParam.nMastro = 0
                ' The account zoom lists type "C" when the entity calls the document type issued
                ' (IsDocumentoEmesso), "F" otherwise.
                If oCleFdin.IsDocumentoEmesso(dsFdin.Tables("TESTMAG").Rows(0)("tm_tipork").ToString) Then
                    cleParam.strTipo = "C"
                Else
                    cleParam.strTipo = "F"
                End If

                NTSZOOM.ZoomStrIn("ZOOMANAGRA", DittaCorrente, cleParam)

                ' The field is written through NTSTextDB only when the zoom returned a different
                ' code, so an unchanged choice does not count as an edit.
                If NTSZOOM.strIn <> edTm_conto.Text Then
                    edTm_conto.NTSTextDB = NTSZOOM.strIn
                End If

            ElseIf edTm_coddest.Focused Or edTm_coddest2.Focused Then
                ' Gestione del punto di progazione del documento (Gestione stabilimenti)
                If edTm_coddest.Focused Then
                    SetFastZoom(edTm_coddest.Text, cleParam)
                    NTSZOOM.strIn = edTm_coddest.Text
                Else
                    SetFastZoom(edTm_coddest2.Text, cleParam)
                    NTSZOOM.strIn = edTm_coddest2.Text
                End If
                ' Destinations are limited to the entity's current account lContoCF.
                cleParam.lContoCF = oCleFdin.lContoCF

                NTSZOOM.ZoomStrIn("ZOOMDESTDIV", DittaCorrente, cleParam)

                ' Edit del campo corretta
                If edTm_coddest.Focused Then
                    If NTSZOOM.strIn <> edTm_coddest.Text Then
                        edTm_coddest.NTSTextDB = NTSZOOM.strIn
                    End If
                Else
                    If NTSZOOM.strIn <> edTm_coddest2.Text Then
                        edTm_coddest2.NTSTextDB = NTSZOOM.strIn
                    End If
                End If

            ElseIf edNumDoc.Focused Or edSerieDoc.Focused Or edAnnoDoc.Focused Or cbTipoDoc.Focused Then
                ' The document key zoom works only in key entry; with a document open it does
                ' nothing.
                If tsFdin.Visible Then Exit Sub

                cleParam.nTipologia = 1
                cleParam.strTipo = cbTipoDoc.SelectedValue.ToString
                cleParam.strAlfpar = edSerieDoc.Text
                cleParam.nAnno = NTSCInt(edAnnoDoc.Text)

                ' strIn is cleared so that an empty value after the zoom means the user picked
                ' nothing.
                NTSZOOM.strIn = ""

                NTSZOOM.ZoomStrIn("ZOOMDOCUMENTI", DittaCorrente, cleParam)

                If NTSZOOM.strIn = "" Then Exit Sub

                ' Series and number come back in cleParam; the document is then opened through
                ' tlbApri_ItemClick, which repeats every check of a manual opening.
                edSerieDoc.Text = cleParam.strAlfpar
                edNumDoc.Text = cleParam.lNumpar.ToString

                tlbApri_ItemClick(Me, Nothing)

            ElseIf edTm_cab.Focused Then
                SetFastZoom(edTm_cab.Text, cleParam)
                ' The ABI code is handed to the CAB zoom through strDescr.
                cleParam.strDescr = edTm_abi.Text

                NTSZOOM.strIn = ""

                NTSZOOM.ZoomStrIn("ZOOMABICAB", DittaCorrente, cleParam)

                If NTSZOOM.strIn = "" Then Exit Sub

                If NTSZOOM.strIn <> edTm_cab.Text Then
                    edTm_cab.NTSTextDB = NTSZOOM.strIn
                End If

            Else

                ' Any other control uses the standard zoom, if one is found for it.
                ctrCurrent = NTSFindControlForZoom()

                If ctrCurrent Is Nothing Then Exit Sub

                NTSCallStandardZoom()
            End If

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbStampa_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampa.ItemClick

        Try
            ' A new document has not been stored yet, so without save rights there is nothing to
            ' print.
            If Not tlbSalva.Enabled And oCleFdin.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128733978506595000, "Impossibile stampare un nuovo documento non possedendo i privilegi di salvataggio."))
                Exit Sub
            End If

            If tlbSalva.Enabled Then
                ' bHasChanges is forced so that Salva really stores the document before printing,
                ' even without edits.
                oCleFdin.bHasChanges = True
                If Not Salva() Then Exit Sub
            End If

            ' Stampa(1) gives the preview; tlbStampaVideo_ItemClick uses 0 for screen output.
            Stampa(1) 'anteprima
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbStampaVideo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaVideo.ItemClick
        Try
            If Not tlbSalva.Enabled And oCleFdin.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128733978564159000, "Impossibile stampare un nuovo documento non possedendo i privilegi di salvataggio."))
                Exit Sub
            End If

            If tlbSalva.Enabled Then
                oCleFdin.bHasChanges = True
                If Not Salva() Then Exit Sub
            End If

            Stampa(0) 'Schermo
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbStampaPdf_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaPdf.ItemClick
        Dim cleChild As CLE__CLDP = Nothing
        Dim strTmp As String
        Dim strRecSel As String = ""
        Dim strRecSel2 As String = ""
        Dim strRecSel1 As String = ""
        Dim strRecSel3 As String = ""
        Dim dtbRit As New DataTable
        Dim nStep As Integer = 0
        Dim strPVR As String = ""

        Try
            If Not tlbSalva.Enabled And oCleFdin.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128733978583035000, "Impossibile stampare un nuovo documento non possedendo i privilegi di salvataggio."))
                Exit Sub
            End If

            If tlbSalva.Enabled Then
                oCleFdin.bHasChanges = True
                If Not Salva() Then Exit Sub
            End If

            ' The entity supplies the query for the PDF; an empty query stops the PDF print.
            strRecSel = oCleFdin.GetQueryStampaPdf()

            strRecSel3 = strRecSel

            If strRecSel = "" Or strRecSel3 = "" Then Exit Sub

            ' dtbRit is a name/num/str/data parameter table passed to the PDF program through
            ' ctlPar2; the entity adds its own rows in ParametriStampaPdf.
            dtbRit.Columns.Add("name", GetType(String))
            dtbRit.Columns.Add("num", GetType(Decimal))
            dtbRit.Columns.Add("str", GetType(String))
            dtbRit.Columns.Add("data", GetType(Date))
            dtbRit.Columns("name").DefaultValue = Nothing
            dtbRit.Columns("num").DefaultValue = Nothing
            dtbRit.Columns("str").DefaultValue = Nothing
            dtbRit.Columns("data").DefaultValue = Nothing
            dtbRit.AcceptChanges()

            ' Only document type "D" gets a NUMCLIPVR row; when bGestPVR is off its value stays an
            ' empty string.
            If dsFdin.Tables("TESTMAG").Rows(0)("tm_tipork").ToString() = "D" Then

                strPVR = ""

                ' Prima prendo il numero cliete se è gesito il PVR 
                If oCleFdin.bGestPVR Then
                    ' Builds the PVR number the same way as Stampa does; the two blocks must be
                    ' kept in step.
                    strPVR = oMenu.GetSettingBus("OPZIONI", ".", ".", "NsNumCliPVR", "", " ", "")

                    ' Prendo quanti zeri aggiungere per arrivare a 6
                    For nStep = 1 To (6 - Len(strPVR))
                        strPVR = "0" & strPVR
                    Next

                    ' The two-character prefix depends on whether the document currency is 0 and
                    ' whether the application currency is "EUR"; calcolaPVRCheck then appends a
                    ' check value computed over the prefixed number.
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0)("tm_valuta")) = 0 Then
                        strPVR = IIf(oApp.ValutaCorrente = "EUR", "03", "01").ToString & strPVR
                    Else
                        strPVR = IIf(oApp.ValutaCorrente = "EUR", "01", "03").ToString & strPVR
                    End If

                    strPVR &= calcolaPVRCheck(strPVR)
                End If

                dtbRit.Rows.Add("NUMCLIPVR", Nothing, strPVR, Nothing)
            End If
            oCleFdin.ParametriStampaPdf(dtbRit)

            ' Unlike Stampa, this selection keeps |anno|, |numero|, |serie| and |tipork| as
            ' placeholders instead of the document's values.
            strRecSel1 = "{testmag.codditt} = '" & DittaCorrente & "' " & _
                                          "AND {MOVMAG.mm_stasino}<> 'N' " & _
                                          "AND {movmag.mm_stasino} <> 'B' " & _
                                          "AND {testmag.tm_anno} = |anno| " & _
                                          "AND {testmag.tm_numdoc} = |numero| " & _
                                          "AND {testmag.tm_serie} = |serie| " & _
                                          "AND {testmag.tm_tipork} = |tipork|"
            ' The KEYMAG/MOVMAG warehouse join is added only when the entity uses KEYMAG, as in
            ' Stampa.
            If oCleFdin.bUsaKeyMag Then strRecSel1 &= " AND {KEYMAG.km_magaz} = {MOVMAG.mm_magaz}"
            strRecSel2 = strRecSel1


            ' CLE__CLDP carries the selections, the form and the parameter table into the
            ' FRMPDGENP child program.
            cleChild = New CLE__CLDP
            cleChild.Ditta = DittaCorrente
            cleChild.strPar1 = "BSVEFDIN"          'Tabella lettere
            cleChild.strPar2 = strRecSel1         '//Selezione da pnfa
            cleChild.strPar3 = strRecSel2        '//Ordineoo di stampa
            cleChild.strPar4 = strRecSel3
            cleChild.strPar5 = strRecSel
            cleChild.strParam = "Stampa Fattura differita"
            cleChild.ctlPar1 = Me
            cleChild.ctlPar2 = dtbRit
            cleChild.bPar5 = False      'Se a true indica di stampare una facsimile
            cleChild.bPar4 = False      'Serve poi dla prog richimante per dirgli se si è o no premuto stampa
            oMenu.RunChild("SytaVan", "FRMPDGENP", "", DittaCorrente, "", "BNPDGENP", cleChild, "", True, True)

            ' The child sets bPar4 when print was pressed there, which is then followed by the
            ' preview of the document.
            If cleChild.bPar4 Then
                Stampa(1)
            End If

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Help is opened by handing the F1 key to the form (SendKeys reaches no window under Mono
        ' without a window manager).
        OnKeyDown(New KeyEventArgs(Keys.F1))

    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Try
            ' With save enabled, Salva stores changes without asking (nChiedi defaults to -1) and
            ' bChiusura keeps the form from being reset; a failed save keeps the form open.
            If tlbSalva.Enabled Then
                ' Es. sono in una modifica senza salvare 
                ' per il menu esci non me ne frega. Tanto non salvo niente
                If Not Salva(, True) Then Exit Sub
            Else
                ' Without save rights, RipristinaDocumento asks before dropping changes; answering
                ' No keeps the form open.
                If Not RipristinaDocumento() Then Exit Sub
            End If

            ' Returning to key entry first clears bindings and fields before the form closes.
            SetStato(STATO_DATA.NonEditabile)
            Me.Close()

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbImpostaStampante_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbImpostaStampante.ItemClick
        oMenu.ReportImposta(Me)

    End Sub

    Public Overridable Sub tlbFlussoDoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbFlussoDoc.ItemClick
        Dim strParam As String = ""
        Try

            ' Semicolon-separated parameter with padded fields: type to 1 character, year to 4
            ' zeros, series to 1 space, number to 9 zeros, account to 9 zeros, date to 10 spaces,
            ' then fixed trailing fields; e.g. number "125" becomes "000000125". PadLeft never
            ' shortens a longer value.
            strParam = "APRI;" & _
                NTSCStr(cbTipoDoc.SelectedValue).PadLeft(1, " "c) & ";" & _
                NTSCStr(edAnnoDoc.Text).PadLeft(4, "0"c) & ";" & _
                NTSCStr(edSerieDoc.Text).PadLeft(1, " "c) & ";" & _
                NTSCStr(edNumDoc.Text).PadLeft(9, "0"c) & ";" & _
                NTSCStr(edTm_conto.Text).PadLeft(9, "0"c) & ";" & _
                NTSCStr(edTm_datdoc.Text).PadLeft(10, " "c) & _
                ";000000000;0000;0000; ;000000000;0000;4"

            ' Document navigation is started as a child program receiving the string as its
            ' parameter.
            oMenu.RunChild("BS__FLDO", "CLS__FLDO", oApp.Tr(Me, 129451786176573691, "Navigazione Documentale"), DittaCorrente, "", "", Nothing, strParam, True, True)

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub


    ''' <summary>
    ''' Stato della form: NonEditabile nessun documento (si sceglie la chiave), Editabile documento aperto
    ''' </summary>
    Public Overridable Sub SetStato(ByVal nStato As STATO_DATA, Optional ByVal bForza As Boolean = False)
        Try
            ' The key fields are editable only in key entry, and tsFdin is visible only with a
            ' document open; the rest of the form relies on this pairing.
            Me.cbTipoDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            Me.edAnnoDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            Me.edSerieDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            Me.edNumDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            Me.tsFdin.Visible = (nStato = STATO_DATA.Editabile)

            If nStato = STATO_DATA.NonEditabile Then
                ' Nessun documento: la testata non mostra piu' niente
                NTSFormClearDataBinding(Me)
                ' Empties the header panel's text boxes and lbXx_ labels; resetting NTSOldValue
                ' keeps the cleared values from being seen as edits.
                For Each ctrl As Control In Me.pnTestataClforn.Controls
                    If TypeOf ctrl Is NTSTextBox Or ctrl.Name.StartsWith("lbXx_") Then ctrl.Text = ""
                    ' Il campo svuotato non risulta modificato: lasciarlo non lo convalida
                    If TypeOf ctrl Is NTSTextBox Then CType(ctrl, NTSTextBox).NTSOldValue = ""
                Next
                Me.pnTestataClforn.Enabled = False
                SetUnboundFiled(0)
                ' With no document, save, delete, restore, print and navigation buttons are all
                ' disabled.
                For Each tlbItem As NTSBarButtonItem In New NTSBarButtonItem() {tlbSalva, tlbCancella, tlbRipristina, tlbStampa, tlbStampaVideo, tlbStampaPdf, tlbFlussoDoc}
                    tlbItem.Enabled = False
                Next
                GctlSetVisEnab(Me.tlbNuovo, False)
                GctlSetVisEnab(Me.tlbApri, False)
                GctlSetVisEnab(Me.tlbZoom, False)
            Else
                Me.pnTestataClforn.Enabled = True
                For Each tlbItem As NTSBarButtonItem In New NTSBarButtonItem() {tlbSalva, tlbCancella, tlbRipristina, tlbStampa, tlbStampaVideo, tlbStampaPdf, tlbFlussoDoc}
                    GctlSetVisEnab(tlbItem, False)
                Next
                ' Runs the account field's validated handler as if the account had changed, so
                ' controls that depend on the loaded account are refreshed.
                edTm_conto_ValidatedAndChanged(Me.edTm_conto, Nothing)
            End If

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Salvataggio del documento: nChiedi -1 salva senza domanda, 0 chiede conferma; bChiusura quando la form si chiude.
    ''' Restituisce False se l'utente annulla o il salvataggio non riesce.
    ''' </summary>
    Public Overridable Function Salva(Optional ByVal nChiedi As Integer = -1, Optional ByVal bChiusura As Boolean = False) As Boolean
        Dim Risposta As DialogResult = DialogResult.Yes
        Try
            ' With no document open there is nothing to save, so callers may go on.
            If Not Me.tsFdin.Visible Then Return True
            ' The control being edited is validated first, so its change is reflected in
            ' bHasChanges.
            ValidaLastControl()
            ' An existing document with no changes needs no save; a new document is always saved.
            If Not oCleFdin.bHasChanges And Not oCleFdin.bNew Then Return True

            ' Only nChiedi = 0 asks; otherwise Risposta stays Yes and the document is saved.
            If nChiedi = 0 Then
                Risposta = oApp.MsgBoxInfoYesNoCancel_DefYes(oApp.Tr(Me, 130415988402832302, "Salvare le modifiche al documento?"))
            End If
            Select Case Risposta
                Case DialogResult.Cancel
                    Return False
                ' No drops the changes: both flags are cleared and, unless the form is closing, it
                ' returns to key entry.
                Case DialogResult.No
                    ' Le modifiche vengono abbandonate
                    oCleFdin.bHasChanges = False
                    oCleFdin.bNew = False
                    If Not bChiusura Then SetStato(STATO_DATA.NonEditabile)
                    Return True
            End Select

            Cursor = Cursors.WaitCursor
            ' In chiusura il documento salvato non viene riaperto
            Me.bInLoadDoc = bChiusura
            ' The result is the entity's save result, so a failed save returns False to the
            ' caller.
            Return oCleFdin.SalvaDocumento("S")

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
            Return False
        Finally
            Me.bInLoadDoc = False
            Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Abbandona le modifiche (dopo conferma, se ce ne sono) e torna a nessun documento
    ''' </summary>
    Public Overridable Function RipristinaDocumento() As Boolean
        Try
            If Not Me.tsFdin.Visible Then Return True
            ValidaLastControl()
            ' The user is asked only when there are changes or the document is new; No returns
            ' False and the document stays open.
            If oCleFdin.bHasChanges Or oCleFdin.bNew Then
                If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 130415988402832303, "Abbandonare le modifiche al documento?")) = DialogResult.No Then Return False
            End If
            ' The flags are cleared before SetStato so the dropped document leaves no pending
            ' state.
            oCleFdin.bHasChanges = False
            oCleFdin.bNew = False
            SetStato(STATO_DATA.NonEditabile)
            Return True

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Il documento puo' essere modificato o cancellato: e' aperto e l'entity non lo blocca
    ''' </summary>
    Public Overridable Function OperazioneConsentita() As Boolean
        ' Both operands are evaluated, since And does not short-circuit; True only with a document
        ' open that the entity does not lock.
        Return Me.tsFdin.Visible And Not oCleFdin.bDocNonModificabile
    End Function

    ''' <summary>
    ''' Azzera i campi non legati a colonne: i totali e il totale quantita'
    ''' </summary>
    Public Overridable Sub SetUnboundFiled(ByVal nValore As Integer)
        ' Writes the same value into all eleven total fields; the callers in this file pass 0.
        For Each edTot As NTSTextBoxNum In New NTSTextBoxNum() {edTotSpese, edTotSpesev, edTotImponib, edTotImponibv, edTotIva, edTotIvav, edTotale, edTotalev, edResiduo, edResiduov, edTotQuant}
            edTot.TextDec = nValore
        Next
    End Sub

    ''' <summary>
    ''' Importi in valuta e cambio modificabili solo per un documento in valuta estera
    ''' </summary>
    Public Overridable Sub SettaCampiValuta()
        Try
            ' Each exchange-rate and currency amount field is handled according to whether the
            ' document currency edTm_valuta is non-zero.
            For Each edVal As NTSTextBoxNum In New NTSTextBoxNum() {edTm_cambio, edTm_speaccv, edTm_speimbv, edTm_pagatov, edTm_abbuonov}
                If NTSCInt(Me.edTm_valuta.Text) <> 0 Then
                    GctlSetVisEnab(edVal, False)
                Else
                    edVal.Enabled = False
                End If
            Next
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fattura ricevuta nuova: registro IVA acquisti dell'anno e protocollo successivo
    ''' </summary>
    Public Overridable Sub InizProtocollo()
        Try
            ' Only document types "K" and "(" get a proposed protocol.
            If cbTipoDoc.SelectedValue <> "K" And cbTipoDoc.SelectedValue <> "(" Then Exit Sub
            For Each dtrReg As DataRow In oCleFdin.dttRegistri.Rows
                ' The first register row with ri_tipo "A" for the form's year is used; e.g.
                ' ri_ultprot 57 proposes protocol 58. With no matching row both fields stay as
                ' they are.
                If NTSCStr(dtrReg("ri_tipo")) = "A" And NTSCInt(dtrReg("ri_anno")) = NTSCInt(Me.edAnnoDoc.Text) Then
                    Me.edTm_nregiva.NTSTextDB = NTSCStr(dtrReg("ri_numreg"))
                    Me.edTm_numprot.NTSTextDB = (NTSCInt(dtrReg("ri_ultprot")) + 1).ToString
                    Exit For
                End If
            Next
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Apre nella form il documento indicato
    ''' </summary>
    Public Overridable Sub ApriDoc(ByVal strTipork As String, ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer)
        ' SetStato unlocks the key fields so they can be set; it also hides tsFdin, so the Salva
        ' inside tlbApri_ItemClick returns True at once and does not save the previously shown
        ' document.
        SetStato(STATO_DATA.NonEditabile)
        Me.cbTipoDoc.SelectedValue = strTipork
        Me.edAnnoDoc.Text = nAnno.ToString
        Me.edSerieDoc.Text = strSerie
        Me.edNumDoc.Text = lNumdoc.ToString
        ' Opening goes through the toolbar handler, so the series rule, the number check and the
        ' load are the same as for a manual opening.
        tlbApri_ItemClick(Me.tlbApri, Nothing)
    End Sub


    ''' <summary>
    ''' Stampa del documento
    ''' </summary>
    Overridable Sub Stampa(ByVal nDestin As Integer)
        Dim rc As Integer = 0
        Dim nRetPE As Object
        Dim nNumTab As Integer
        Dim cCaption As String = "Reports1"
        Dim cProgrammaRpt As String = "BSVEFATD.rpt"
        Dim cSelezioneRp As String = ""

        Try

            ' The report caption depends on the header: non-zero currency gives Reports3, else
            ' scorporo "S" gives Reports2, else Reports1.
            If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                cCaption = "Reports3"
            ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                cCaption = "Reports2"
            Else
                cCaption = "Reports1"
            End If

            ' The report file follows the same currency/scorporo order per type group: "D", "K",
            ' "£", "(" use the BSVEFA… files, "P" the BSVEFR… files; any other type shows an error
            ' and prints nothing.
            Select Case dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString
                Case "D", "K", "£", "("
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                        cProgrammaRpt = "BSVEFADV.RPT"
                    ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                        cProgrammaRpt = "BSVEFADC.RPT"
                    Else
                        cProgrammaRpt = "BSVEFATD.RPT"
                    End If
                Case "P"
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                        cProgrammaRpt = "BSVEFRDV.RPT"
                    ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                        cProgrammaRpt = "BSVEFRDC.RPT"
                    Else
                        cProgrammaRpt = "BSVEFRFD.RPT"
                    End If
                Case Else
                    oApp.MsgBoxErr(oApp.Tr(Me, 128727080808437500, "Tipo documento |" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString & "| non consentito."))
                    Return
            End Select

            Dim strNumCliPvr As String
            strNumCliPvr = ""

            If dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString = "D" Then
                ' The PVR number is built only for type "D" with bGestPVR on, the same way as in
                ' tlbStampaPdf_ItemClick.
                If oCleFdin.bGestPVR Then

                    strNumCliPvr = oMenu.GetSettingBus("OPZIONI", ".", ".", "NsNumCliPVR", "", " ", "")

                    For i As Integer = 1 To 6 - Len(strNumCliPvr)
                        strNumCliPvr = "0" & strNumCliPvr
                    Next

                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) = 0 Then
                        strNumCliPvr = IIf(oApp.ValutaCorrente = "EUR", "03", "01").ToString & strNumCliPvr
                    Else
                        strNumCliPvr = IIf(oApp.ValutaCorrente = "EUR", "01", "03").ToString & strNumCliPvr
                    End If

                    strNumCliPvr = strNumCliPvr & calcolaPVRCheck(strNumCliPvr)

                End If
            End If

            ' Unlike the PDF selection, the document's year, number, series and type are written
            ' directly into the formula, and the company comes from oApp.Ditta.
            cSelezioneRp = "{testmag.codditt} = '" & oApp.Ditta & "' And " & _
                           "{testmag.tm_anno} = " & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_anno").ToString & " AND " & _
                           "{testmag.tm_numdoc} = " & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_numdoc").ToString & " AND " & _
                           "{testmag.tm_serie} = '" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_serie").ToString & "' AND " & _
                           "{testmag.tm_tipork} = '" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString & "' AND " & _
                           "{movmag.mm_stasino} <> 'N' AND {movmag.mm_stasino} <> 'B'"

            ' The warehouse join between KEYMAG and MOVMAG is added only when bUsaKeyMag is set.
            If oCleFdin.bUsaKeyMag Then cSelezioneRp = cSelezioneRp & " AND {KEYMAG.km_magaz} = {MOVMAG.mm_magaz}"

            ' ReportPEInit returns Nothing when there is nothing to print; otherwise a
            ' two-dimensional array with one column per report job from index 1.
            nRetPE = oMenu.ReportPEInit(oApp.Ditta, Me, "BSVEFDIN", cCaption, dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString, 0, nDestin, cProgrammaRpt, False, "Stampa Fattura differita", False)

            If nRetPE Is Nothing Then Exit Sub

            ' Per job: row 0 is the job handle, row 2 the selection formula text, rows 3–12
            ' formula names with their texts ten rows lower, e.g. the name in row 3 pairs with the
            ' text in row 13.
            For i As Integer = 1 To UBound(nRetPE, 2)

                If dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString = "D" Then
                    ' For type "D" every job gets NUMCLIPVR as a quoted string, empty when PVR is
                    ' not managed.
                    rc = oMenu.PESetFormula(NTSCInt(nRetPE(0, i)), "NUMCLIPVR", "'" & strNumCliPvr & "'")
                End If

                ' The job's own selection text and cSelezioneRp are combined by
                ' CrpeResolveFormula, which can call back into ResolveField for #variables.
                rc = oMenu.PESetSelectionFormula(NTSCInt(nRetPE(0, i)), CrpeResolveFormula(Me, nRetPE(2, i), cSelezioneRp))
                For nNumTab = 3 To 12
                    If Trim(nRetPE(nNumTab, i)) <> "" Then
                        rc = oMenu.PESetFormula(NTSCInt(nRetPE(0, i)), nRetPE(nNumTab, i), CrpeResolveFormula(Me, nRetPE(nNumTab + 10, i), ""))
                    End If
                Next
                ' Each job is started after its formulas are set.
                rc = oMenu.ReportPEVai(NTSCInt(nRetPE(0, i)))
            Next

            Exit Sub

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try


    End Sub

    Public Overrides Function ResolveField(ByVal strIn As String) As String

        ' Names starting with "#" are read from TESTMAG row 0, case-insensitively, e.g. "#anno"
        ' returns tm_anno; other names are left to the base form.
        If strIn.Substring(0, 1) = "#" Then
            Select Case UCase(Mid(strIn, 2))
                Case "TIPORK"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString
                Case "ANNO"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_anno").ToString
                Case "SERIE"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_serie").ToString
                Case "NUMDOC"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_numdoc").ToString
                Case Else
                    ' An unknown #variable gives readable placeholder text instead of failing.
                    Return "{Variabile '" & Mid(strIn, 2) & "' sconosciuta}"
            End Select
        Else
            Return MyBase.ResolveField(strIn)
        End If

    End Function

    Public Overridable Function BloccaSbloccaControlli() As Boolean
        Try
            '---------------------------------------------------------------------------------------
            'Se richiesta nuova rg non effetto nessun controllo
            '---------------------------------------------------------------------------------------
            If Not Me.tsFdin.Visible Then
                Return True
            End If

            '---------------------------------------------------------------------------------------
            ' Blocco / sblocco i controlli in funzione dei dati caricati dalla query principale
            '---------------------------------------------------------------------------------------
            If dsFdin.Tables("ELENCODDT").Rows.Count = 0 Then
                TabPage1.Enable = False
                TabPage3.Enable = False
                TabPage4.Enable = False
                edTm_coddest.Enabled = False
                cmdDDTMod.Enabled = False
                cmdDDTDel.Enabled = False
                GctlSetVisEnab(edTm_conto, False)
                ckTm_flscdb.Checked = False
            Else
                TabPage1.Enable = True
                TabPage3.Enable = True
                TabPage4.Enable = True
                GctlSetVisEnab(edTm_coddest, False)
                GctlSetVisEnab(cmdDDTMod, False)
                GctlSetVisEnab(cmdDDTDel, False)
                edTm_conto.Enabled = False
                tsFdin.Enabled = True
            End If

            Return True
        Catch exc As Exception
            CLN__STD.GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function

End Class
