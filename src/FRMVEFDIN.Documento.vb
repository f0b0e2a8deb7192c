Imports System.Data.OleDb
Imports SytaVan.CLN__STD
Imports SytaVan.CLS__STD
Imports SytaVan.CLN__STR
Imports SytaVan.CLS__LOG
Imports SytaVan.CLS_CHILKIT
Imports SytaVan.CLDP__CHILKIT
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports SytaVan.CLE__APP
Imports SytaVan.NTSLbMenu
Imports SytaVan.CLEVEFDIN
Imports SytaVan.CLEPVR
Imports CLDP__FRWK.CLDP__FRWK.GFN

Partial Public Class FRMVEFDIN
    Inherits FRM__CHIL

    ' --------------------------------------------------------------------------------
    ' Stampa documento
    ' --------------------------------------------------------------------------------
    Overridable Sub Stampa(ByVal nDestin As Integer)
        ' rc receives the return of each print-engine call in the loop below. None of those values
        ' changes what the method does next.
        Dim rc As Integer = 0
        Dim nRetPE As Object
        Dim nNumTab As Integer
        ' Both defaults are replaced before use. The caption comes from the valuta/scorpo check,
        ' and the report file from the type switch, which returns early for any type it does not
        ' list.
        Dim cCaption As String = "Reports1"
        Dim cProgrammaRpt As String = "BSVEFATD.rpt"
        Dim cSelezioneRp As String = ""

        ' Every step, including reading row 0 of TESTMAG, sits inside this Try. If TESTMAG has no
        ' rows, the exception goes to GestError and nothing is printed.
        Try

            ' A non-zero tm_valuta takes precedence over tm_scorpo for both the caption and the
            ' report file.
            If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                cCaption = "Reports3"
            ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                cCaption = "Reports2"
            Else
                cCaption = "Reports1"
            End If

            ' Only these document types can be printed. Any other type shows a message and returns
            ' without printing.
            Select Case dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString
                ' These four types share one family of three report files, picked with the same
                ' valuta-then-scorpo precedence as the caption. For example, type "K" with
                ' tm_valuta 2 prints with BSVEFADV.RPT whatever tm_scorpo holds.
                Case "D", "K", "£", "("
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                        cProgrammaRpt = "BSVEFADV.RPT"
                    ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                        cProgrammaRpt = "BSVEFADC.RPT"
                    Else
                        cProgrammaRpt = "BSVEFATD.RPT"
                    End If
                ' Type "P" has its own three files. For example, "P" with a zero tm_valuta and
                ' tm_scorpo "S" uses BSVEFRDC.RPT.
                Case "P"
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                        cProgrammaRpt = "BSVEFRDV.RPT"
                    ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                        cProgrammaRpt = "BSVEFRDC.RPT"
                    Else
                        cProgrammaRpt = "BSVEFRFD.RPT"
                    End If
                Case Else
                    ' The message is passed through oApp.Tr with its own numeric key, and the
                    ' rejected type is shown between "|" marks. The Return leaves before
                    ' ReportPEInit, so no report is opened.
                    oApp.MsgBoxErr(oApp.Tr(Me, 128727080808437500, "Tipo documento |" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString & "| non consentito."))
                    Return
            End Select

            ' The number stays "" unless the document is type "D" with PVR handling on, yet it is
            ' still sent as a formula for every "D" document.
            Dim strNumCliPvr As String
            strNumCliPvr = ""

            ' Only type "D" gets a payment-slip reference, and only when PVR handling is on. The
            ' number is the 6-digit customer number, led by a 2-digit currency code and followed
            ' by a check digit.
            If dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString = "D" Then
                If oCleFdin.bGestPVR Then

                    ' When the setting is empty, the padding loop below turns it into "000000".
                    strNumCliPvr = oMenu.GetSettingBus("OPZIONI", ".", ".", "NsNumCliPVR", "", " ", "")

                    ' Left-pads with zeros to 6 digits, e.g. "1234" becomes "001234". Longer
                    ' values are left as they are, because the loop does not run.
                    For i As Integer = 1 To 6 - Len(strNumCliPvr)
                        strNumCliPvr = "0" & strNumCliPvr
                    Next

                    ' A zero tm_valuta gives "03" when the program currency is EUR and "01"
                    ' otherwise. A non-zero tm_valuta swaps them. For example, "001234" with zero
                    ' tm_valuta under EUR becomes "03001234".
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) = 0 Then
                        strNumCliPvr = IIf(oApp.ValutaCorrente = "EUR", "03", "01").ToString & strNumCliPvr
                    Else
                        ' With a non-zero tm_valuta under EUR, "001234" becomes "01001234". The
                        ' currency check uses oApp.ValutaCorrente, not the document's own
                        ' tm_valuta value.
                        strNumCliPvr = IIf(oApp.ValutaCorrente = "EUR", "01", "03").ToString & strNumCliPvr
                    End If

                    ' The check digit is computed over the full 8-character prefix, so it must be
                    ' appended after the currency code.
                    strNumCliPvr = strNumCliPvr & calcolaPVRCheck(strNumCliPvr)

                End If
            End If

            ' The selection formula takes every key from row 0 of TESTMAG. Lines whose mm_stasino
            ' is 'N' or 'B' are left off the print.
            cSelezioneRp = "{testmag.codditt} = '" & oApp.Ditta & "' And " & _
                           "{testmag.tm_anno} = " & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_anno").ToString & " AND " & _
                           "{testmag.tm_numdoc} = " & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_numdoc").ToString & " AND " & _
                           "{testmag.tm_serie} = '" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_serie").ToString & "' AND " & _
                           "{testmag.tm_tipork} = '" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString & "' AND " & _
                           "{movmag.mm_stasino} <> 'N' AND {movmag.mm_stasino} <> 'B'"

            ' The warehouse join between KEYMAG and MOVMAG is added only when bUsaKeyMag is set.
            If oCleFdin.bUsaKeyMag Then cSelezioneRp = cSelezioneRp & " AND {KEYMAG.km_magaz} = {MOVMAG.mm_magaz}"

            ' The returned object is read below as a two-dimensional array indexed (row, report),
            ' with report columns starting at 1. cCaption, cProgrammaRpt and the document type set
            ' above are passed in here.
            nRetPE = oMenu.ReportPEInit(oApp.Ditta, Me, "BSVEFDIN", cCaption, dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString, 0, nDestin, cProgrammaRpt, False, "Stampa Fattura differita", False)

            ' When the print setup returns Nothing, nothing is printed.
            If nRetPE Is Nothing Then Exit Sub

            ' Each column from index 1 describes one report. Row 0 holds the print-engine handle,
            ' row 2 the selection template, rows 3-12 formula names, and rows 13-22 the matching
            ' formula texts.
            For i As Integer = 1 To UBound(nRetPE, 2)

                ' The type is tested once per report, so every report of a "D" document gets its
                ' own NUMCLIPVR formula.
                If dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString = "D" Then
                    ' For "D" the formula is always set, and it holds an empty string when PVR
                    ' handling is off.
                    rc = oMenu.PESetFormula(NTSCInt(nRetPE(0, i)), "NUMCLIPVR", "'" & strNumCliPvr & "'")
                End If

                ' The selection template from row 2 is resolved together with cSelezioneRp by
                ' CrpeResolveFormula, and the result becomes this report's selection formula.
                rc = oMenu.PESetSelectionFormula(NTSCInt(nRetPE(0, i)), CrpeResolveFormula(Me, nRetPE(2, i), cSelezioneRp))
                ' Name slots 3 to 12 pair with text slots 13 to 22 through nNumTab + 10. For
                ' example, a name in row 5 takes its text from row 15, and blank names are
                ' skipped.
                For nNumTab = 3 To 12
                    If Trim(nRetPE(nNumTab, i)) <> "" Then
                        rc = oMenu.PESetFormula(NTSCInt(nRetPE(0, i)), nRetPE(nNumTab, i), CrpeResolveFormula(Me, nRetPE(nNumTab + 10, i), ""))
                    End If
                Next
                ' The report is run only after its selection and all its formulas are set. Reports
                ' run one after another, in column order.
                rc = oMenu.ReportPEVai(NTSCInt(nRetPE(0, i)))
            Next

            Exit Sub

LblErr:
        Catch ex As Exception
            ' Any exception during setup or printing is passed to GestError with the form, the
            ' application's error info and its log file.
            Dim cErrMsg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try


    End Sub

    '---------------------------------------------------------------------------------------------
    'Gestione stampe
    '---------------------------------------------------------------------------------------------
    Public Overrides Function ResolveField(ByVal strIn As String) As String

        ' Names starting with "#" are resolved here, and every other name goes to the base class.
        ' For example, "#numdoc" returns tm_numdoc of row 0, and "#xyz" returns "{Variabile 'xyz'
        ' sconosciuta}".
        If strIn.Substring(0, 1) = "#" Then
            ' Field names after "#" are case-insensitive. Unknown names return a placeholder text
            ' instead of failing.
            Select Case UCase(Mid(strIn, 2))
                Case "TIPORK"
                    ' Each value comes from row 0 of TESTMAG, the same row Stampa reads its keys
                    ' from.
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString
                Case "ANNO"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_anno").ToString
                Case "SERIE"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_serie").ToString
                Case "NUMDOC"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_numdoc").ToString
                Case Else
                    Return "{Variabile '" & Mid(strIn, 2) & "' sconosciuta}"
            End Select
        Else
            Return MyBase.ResolveField(strIn)
        End If

    End Function

    ''' <summary>
    ''' Returns True when there is no document and after the controls are toggled. If an exception
    ''' reaches the Catch, the function ends without a Return and so yields False.
    ''' </summary>
    Public Overridable Function BloccaSbloccaControlli() As Boolean
        Dim cErrMsg As String
        Try
            '---------------------------------------------------------------------------------------
            'Se richiesta nuova rg non effetto nessun controllo
            '---------------------------------------------------------------------------------------
            If nStatoForm = STATO_DATA.NonEditabile Then
                Return True
            End If

            '---------------------------------------------------------------------------------------
            ' Blocco / sblocco i controlli in funzione dei dati caricati dalla query principale
            '---------------------------------------------------------------------------------------
            If dsFdin.Tables("ELENCODDT").Rows.Count = 0 Then
                ' No linked DDT means the document has no content yet. The tabs, the DDT
                ' edit/delete buttons and the bank zoom are disabled, and the account field is
                ' left to GctlSetVisEnab.
                TabPage1.Enable = False
                TabPage3.Enable = False
                TabPage4.Enable = False
                edTm_coddest.Enabled = False
                cmdDDTMod.Enabled = False
                cmdDDTDel.Enabled = False
                tlbZoomBanche.Enabled = False
                GctlSetVisEnab(edTm_conto, False)
                ' Unchecking raises ckTm_flscdb_CheckedChanged when the box was checked, and that
                ' handler disables the six expense and amount fields.
                ckTm_flscdb.Checked = False
            Else
                ' Once at least one DDT is linked, the account field is disabled. The destination,
                ' DDT buttons and bank zoom are handed to GctlSetVisEnab instead.
                TabPage1.Enable = True
                TabPage3.Enable = True
                TabPage4.Enable = True
                GctlSetVisEnab(edTm_coddest, False)
                GctlSetVisEnab(cmdDDTMod, False)
                GctlSetVisEnab(cmdDDTDel, False)
                GctlSetVisEnab(tlbZoomBanche, False)
                edTm_conto.Enabled = False
                tsFdin.Enabled = True
            End If

            ' Importing PVR is offered only for type "K" with an account code set.
            If oCleFdin.bGestPVR And cbTipoDoc.SelectedValue = "K" And NTSCInt(edTm_conto.Text) <> 0 Then
                GctlSetVisEnab(tlbImportaPVR, False)
            Else
                tlbImportaPVR.Enabled = False
            End If


            Return True
LblErr:
        Catch exc As Exception
            cErrMsg = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function
    ''' <summary>
    ''' Validated fires each time the field loses focus after validating, whether or not its text
    ''' changed.
    ''' </summary>
    Public Overridable Sub edTm_alfpar_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_alfpar.Validated

        Dim cValue As String
        cValue = ""
        Try

            ' The series code is shortened to its maximum length. Text is reassigned only when the
            ' value changed.
            cValue = TestSerieMaxLen(edTm_alfpar.Text, False)
            If cValue <> edTm_alfpar.Text Then
                edTm_alfpar.Text = cValue
            End If

            Exit Sub
LblErr:
        Catch exc As Exception
            Dim cErrMsg As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edTm_alfpro_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_alfpro.Validated

        Dim cValue As String
        cValue = ""
        Try

            ' This is the same length limit as for edTm_alfpar.
            cValue = TestSerieMaxLen(edTm_alfpro.Text, False)
            If cValue <> edTm_alfpro.Text Then
                edTm_alfpro.Text = cValue
            End If

            Exit Sub
LblErr:
        Catch exc As Exception
            Dim cErrMsg As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    '---------------------------------------------------------------------------------------------
    'Stato della form: 0 nessun documento (si sceglie la chiave), 1 documento aperto
    '---------------------------------------------------------------------------------------------
    Public Overridable Sub SetStato(ByVal nStato As Integer, ByVal bForza As Boolean)
        Try
            ' The state is stored first because BloccaSbloccaControlli, Salva and
            ' RipristinaDocumento read nStatoForm to tell whether a document is open.
            nStatoForm = nStato

            ' The document key fields can be edited only while no document is open.
            cbTipoDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            edAnnoDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            edSerieDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            edNumDoc.Enabled = (nStato = STATO_DATA.NonEditabile)
            ' FormClosing checks whether this toolbar is visible to decide whether a document
            ' still needs saving or restoring.
            tsFdin.Visible = (nStato <> STATO_DATA.NonEditabile)

            If nStato = STATO_DATA.NonEditabile Then
                ' Nessun documento: la testata non mostra piu' niente
                NTSFormClearDataBinding(Me)
                For Each ctrl As Control In pnTestataClforn.Controls
                    ' Controls named lbXx_ are the labels bound to the xx_ columns. Or is not
                    ' short-circuit, so the name is read for every control.
                    If TypeOf ctrl Is NTSTextBox Or ctrl.Name.StartsWith("lbXx_") Then ctrl.Text = ""
                    ' Il campo svuotato non risulta modificato: lasciarlo non lo convalida
                    If TypeOf ctrl Is NTSTextBox Then CType(ctrl, NTSTextBox).NTSOldValue = ""
                Next
                pnTestataClforn.Enabled = False
                ' Zeroes the eleven unbound total fields, none of which are cleared by the binding
                ' reset.
                SetUnboundFiled(0)
                ' With no document open, every document action is disabled. New, Open and Zoom are
                ' left to GctlSetVisEnab because they work from the chosen key.
                For Each tlbItem As NTSBarButtonItem In New NTSBarButtonItem() {tlbSalva, tlbCancella, tlbRipristina, tlbStampa, tlbStampaVideo, tlbStampaPdf, tlbFlussoDoc, tlbEmail, tlbOggettiAssociati}
                    tlbItem.Enabled = False
                Next
                tlbImportaPVR.Enabled = False
                tlbZoomBanche.Enabled = False
                GctlSetVisEnab(tlbNuovo, False)
                GctlSetVisEnab(tlbApri, False)
                GctlSetVisEnab(tlbZoom, False)
            Else
                pnTestataClforn.Enabled = True
                For Each tlbItem As NTSBarButtonItem In New NTSBarButtonItem() {tlbSalva, tlbCancella, tlbRipristina, tlbStampa, tlbStampaVideo, tlbStampaPdf, tlbFlussoDoc, tlbEmail, tlbOggettiAssociati}
                    GctlSetVisEnab(tlbItem, False)
                Next
                ' The account handler is called directly, with Nothing as its event arguments.
                ' That way the toolbar and BloccaSbloccaControlli follow the loaded account even
                ' when no ValidatedAndChanged event fires.
                edTm_conto_ValidatedAndChanged(edTm_conto, Nothing)
            End If

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    '---------------------------------------------------------------------------------------------
    'Salvataggio: nChiedi -1 salva senza domanda, 0 chiede conferma; bChiusura quando la form si chiude.
    'Falso se l'utente annulla o il salvataggio non riesce.
    '---------------------------------------------------------------------------------------------
    Public Overridable Function Salva(ByVal nChiedi As Integer, ByVal bChiusura As Boolean) As Boolean
        ' Starts as Yes, so any nChiedi other than 0 goes straight to saving without a prompt.
        Dim dlgRes As DialogResult = DialogResult.Yes
        Try
            ' With no document open there is nothing to save, and True lets FormClosing carry on.
            If nStatoForm = STATO_DATA.NonEditabile Then Return True
            ' Commits the focused control's pending value before the change flags are read.
            ValidaLastControl()
            ' A document that is neither new nor changed counts as saved, and no question is
            ' asked.
            If Not oCleFdin.bHasChanges And Not oCleFdin.bNew Then Return True

            If nChiedi = 0 Then
                dlgRes = oApp.MsgBoxInfoYesNoCancel_DefYes(oApp.Tr(Me, 130415988402832302, "Salvare le modifiche al documento?"))
            End If
            Select Case dlgRes
                Case DialogResult.Cancel
                    Return False
                Case DialogResult.No
                    ' Le modifiche vengono abbandonate
                    oCleFdin.bHasChanges = False
                    oCleFdin.bNew = False
                    ' When the form is closing, the state is not reset because the window is going
                    ' away.
                    If Not bChiusura Then SetStato(STATO_DATA.NonEditabile, False)
                    Return True
            End Select

            ' The Finally below restores the cursor on every path, including the early Returns.
            Me.Cursor = Cursors.WaitCursor
            ' In chiusura il documento salvato non viene riaperto
            bInLoadDoc = bChiusura
            ' The method's result is whether SalvaDocumento succeeded. A False result makes
            ' FormClosing cancel the close.
            If Not oCleFdin.SalvaDocumento("S") Then Return False
            Return True

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
            Return False
        Finally
            ' Resetting this in Finally means bInLoadDoc never stays set after a failed or aborted
            ' save.
            bInLoadDoc = False
            Me.Cursor = Cursors.Default
        End Try
    End Function

    '---------------------------------------------------------------------------------------------
    'Abbandona le modifiche (dopo conferma, se ce ne sono) e torna a nessun documento
    '---------------------------------------------------------------------------------------------
    Public Overridable Function RipristinaDocumento() As Boolean
        Try
            If nStatoForm = STATO_DATA.NonEditabile Then Return True
            ValidaLastControl()
            ' The question is asked only when there is something to lose. Answering No returns
            ' False, and FormClosing turns that into a cancelled close.
            If oCleFdin.bHasChanges Or oCleFdin.bNew Then
                If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 130415988402832303, "Abbandonare le modifiche al documento?")) = DialogResult.No Then Return False
            End If
            ' The flags are cleared before SetStato, so a later Salva finds nothing to save.
            oCleFdin.bHasChanges = False
            oCleFdin.bNew = False
            SetStato(STATO_DATA.NonEditabile, False)
            Return True

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
            Return False
        End Try
    End Function

    ' Azzera i campi non legati a colonne: i totali e il totale quantita'
    Public Overridable Sub SetUnboundFiled(ByVal nValore As Integer)
        ' Sets all eleven total fields to the same value. SetStato passes 0 here when no document
        ' is open.
        For Each edTot As NTSTextBoxNum In New NTSTextBoxNum() {edTotSpese, edTotSpesev, edTotImponib, edTotImponibv, edTotIva, edTotIvav, edTotale, edTotalev, edResiduo, edResiduov, edTotQuant}
            edTot.TextDec = nValore
        Next
    End Sub

    ' Importi in valuta e cambio modificabili solo per un documento in valuta estera
    Public Overridable Sub SettaCampiValuta()
        Try
            ' The five foreign-currency fields are handed to GctlSetVisEnab only when edTm_valuta
            ' is non-zero, and are disabled otherwise. For example, a valuta of 2 makes them
            ' eligible for editing.
            For Each edVal As NTSTextBoxNum In New NTSTextBoxNum() {edTm_cambio, edTm_speaccv, edTm_speimbv, edTm_pagatov, edTm_abbuonov}
                If NTSCInt(edTm_valuta.Text) <> 0 Then
                    GctlSetVisEnab(edVal, False)
                Else
                    edVal.Enabled = False
                End If
            Next
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' Fattura ricevuta nuova: registro IVA acquisti dell'anno e protocollo successivo
    Public Overridable Sub InizProtocollo()
        Try
            ' Only types "K" and "(" get a purchase protocol. These are the same two types whose
            ' account autocompletion uses ANAGRA_FOR.
            If cbTipoDoc.SelectedValue <> "K" And cbTipoDoc.SelectedValue <> "(" Then Exit Sub
            For Each dtrReg As DataRow In oCleFdin.dttRegistri.Rows
                ' The first type "A" register for the document's year wins. If none matches, both
                ' fields keep their values. For example, ri_ultprot 41 gives protocol 42.
                If NTSCStr(dtrReg("ri_tipo")) = "A" And NTSCInt(dtrReg("ri_anno")) = NTSCInt(edAnnoDoc.Text) Then
                    edTm_nregiva.NTSTextDB = NTSCStr(dtrReg("ri_numreg"))
                    edTm_numprot.NTSTextDB = (NTSCInt(dtrReg("ri_ultprot")) + 1).ToString
                    Exit For
                End If
            Next
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' Apre nella form il documento indicato
    Public Overridable Sub ApriDoc(ByVal strTipork As String, ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer)
        ' SetStato first returns the form to the no-document state, clearing bindings and enabling
        ' the key fields.
        SetStato(STATO_DATA.NonEditabile, False)
        ' The type is set before the number because its change handler resets edNumDoc to "0".
        cbTipoDoc.SelectedValue = strTipork
        edAnnoDoc.Text = nAnno.ToString
        edSerieDoc.Text = strSerie
        edNumDoc.Text = lNumdoc.ToString
        ' Opening goes through the same handler as the toolbar button, using the key just written
        ' into the fields.
        tlbApri_ItemClick(tlbApri, Nothing)
    End Sub


    '---------------------------------------------------------------------------------------------
    'Pulsanti della scheda
    '---------------------------------------------------------------------------------------------
    Public Overridable Sub cmdModifScad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdModifScad.Click
        Dim frmScad As FRMVEDTS1 = Nothing
        Try
            ValidaLastControl()
            frmScad = NTSNewFormModal("FRMVEDTS1")
            ' If Init fails, the dialog is never shown, and Finally still disposes it.
            If Not frmScad.Init(oMenu, Nothing, DittaCorrente) Then Exit Sub
            ' The dialog works on this form's own document object.
            frmScad.oCleFdin = oCleFdin
            frmScad.ShowDialog()
            ' Without confirmation, no installment is copied back.
            If Not frmScad.bOk Then Exit Sub

            ' Le rate tornano in testata e vengono salvate con il documento
            For k As Integer = 1 To 8
                With oCleFdin.dttET.Rows(0)
                    .Item("tm_tippaga_" & k) = NTSCInt(CType(frmScad.pnSpese.Controls("cbTm_tippaga_" & k), NTSComboBox).SelectedValue)
                    ' An empty date is stored as DBNull rather than being converted.
                    If CType(frmScad.pnSpese.Controls("edTm_datsca_" & k), NTSTextBoxData).Text = "" Then
                        .Item("tm_datsca_" & k) = DBNull.Value
                    Else
                        .Item("tm_datsca_" & k) = NTSCDate(CType(frmScad.pnSpese.Controls("edTm_datsca_" & k), NTSTextBoxData).Text)
                    End If
                    .Item("tm_impsca_" & k) = NTSCDec(CType(frmScad.pnSpese.Controls("edTm_impsca_" & k), NTSTextBoxNum).Text)
                    .Item("tm_impscav_" & k) = NTSCDec(CType(frmScad.pnSpese.Controls("edTm_impscav_" & k), NTSTextBoxNum).Text)
                End With
            Next
            ' Marking changes makes Salva and RipristinaDocumento treat the document as modified.
            oCleFdin.bHasChanges = True

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not frmScad Is Nothing Then frmScad.Dispose()
        End Try
    End Sub

    Public Overridable Sub cmdCastelletti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCastelletti.Click
        Dim FrmMsg As FRM__MSG2 = Nothing
        Dim strMess As String = ""
        Try
            ValidaLastControl()
            ' Each VAT row becomes one text line. The code is left-padded to 3 characters and the
            ' description right-padded to 25, without cutting longer text. Each amount is
            ' formatted with FormatImporti and padded to 13. For example, code "22" shows as "
            ' 22".
            For Each dtrIva As DataRow In oCleFdin.CalcolaCastelletti.Rows
                strMess = strMess & NTSCStr(dtrIva("codiva")).PadLeft(3) & " " & NTSCStr(dtrIva("descr")).PadRight(25) & _
                          oApp.Tr(Me, 130415988402832304, " Imponibile ") & Format(dtrIva("imponibile"), oApp.FormatImporti).PadLeft(13) & _
                          oApp.Tr(Me, 130415988402832305, "  Imposta ") & Format(dtrIva("imposta"), oApp.FormatImporti).PadLeft(13) & vbCrLf
            Next
            FrmMsg = NTSNewFormModal("FRM__MSG2")
            FrmMsg.Init(oMenu, Nothing, DittaCorrente, Nothing)
            FrmMsg.cmdZoom.Visible = False
            FrmMsg.cmdAnnulla.Visible = False
            FrmMsg.edMess.Text = strMess
            FrmMsg.Text = oApp.Tr(Me, 130415988402832306, "Castelletti IVA")
            FrmMsg.ShowDialog()

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not FrmMsg Is Nothing Then FrmMsg.Dispose()
        End Try
    End Sub

    Public Overridable Sub cmdDDTAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDDTAdd.Click
        ' myZoomPar carries the zoom inputs and returns the chosen DDT key in nAnno, strAlfpar and
        ' lNumpar.
        Dim myZoomPar As New CLE__PATB
        Try
            ValidaLastControl()
            ' Elenco dei DDT del conto non ancora fatturati
            myZoomPar.lContoCF = oCleFdin.lContoCF
            ' The DDT type is "B" when IsDocumentoEmesso is true for the selected document type,
            ' and "M" otherwise.
            myZoomPar.strTipo = IIf(oCleFdin.IsDocumentoEmesso(cbTipoDoc.SelectedValue), "B", "M")
            myZoomPar.dttElenco = oCleFdin.ElencoDDTDaFatturare
            ' strIn is cleared first, so an empty value after the zoom means no DDT was picked.
            NTSZOOM.strIn = ""
            NTSZOOM.ZoomStrIn("ZOOMDDT", DittaCorrente, myZoomPar)
            If NTSZOOM.strIn = "" Then Exit Sub
            If Not oCleFdin.CollegaDDT(myZoomPar.strTipo, myZoomPar.nAnno, myZoomPar.strAlfpar, myZoomPar.lNumpar) Then Exit Sub
            ' Refreshing the currency manager lets the bound header controls show the values
            ' changed by linking.
            dcFdin.CurrencyManager.Refresh()
            Me.edTotQuant.Text = "0"
            ' The DDT count has changed, so the locking is worked out again. For example, linking
            ' the first DDT enables the tabs.
            BloccaSbloccaControlli()

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdDDTDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDDTDel.Click
        Dim dtrDDT As DataRow
        Try
            dtrDDT = grvDDT.GetFocusedDataRow
            ' With no focused row there is nothing to remove.
            If dtrDDT Is Nothing Then Exit Sub
            If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 130415988402832307, "Togliere dalla fattura il DDT |" & NTSCStr(dtrDDT("tm_numdoc")) & "|?")) = DialogResult.No Then Exit Sub
            ' The DDT is unlinked using the key columns of the focused row. Removing the last one
            ' takes the form back to the locked layout through BloccaSbloccaControlli.
            If Not oCleFdin.ScollegaDDT(NTSCStr(dtrDDT("tm_tipork")), NTSCInt(dtrDDT("tm_anno")), NTSCStr(dtrDDT("tm_serie")), NTSCInt(dtrDDT("tm_numdoc"))) Then Exit Sub
            dcFdin.CurrencyManager.Refresh()
            Me.edTotQuant.Text = "0"
            BloccaSbloccaControlli()

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdDDTMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDDTMod.Click
        Dim dtrDDT As DataRow
        Try
            dtrDDT = grvDDT.GetFocusedDataRow
            If dtrDDT Is Nothing Then Exit Sub
            ' The parameter string uses the same "function;type;year;series;number" layout that
            ' this form's ActivatedFirst reads from its own call parameters.
            oMenu.RunChild("SytaVan", "FRMVEDDT", oApp.Tr(Me, 130415988402832308, "Documenti di trasporto"), DittaCorrente, "", "", Nothing, _
                           "APRI;" & NTSCStr(dtrDDT("tm_tipork")) & ";" & NTSCStr(dtrDDT("tm_anno")) & ";" & NTSCStr(dtrDDT("tm_serie")) & ";" & NTSCStr(dtrDDT("tm_numdoc")), True, True)

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' Nelle note Invio va a capo invece di passare al campo successivo
    Public Overridable Sub edTm_note_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_note.Enter
        ' With KeyPreview off, the form's own key handling does not intercept Enter while the
        ' notes field has focus.
        Me.KeyPreview = False
    End Sub

    Public Overridable Sub edTm_note_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_note.Leave
        ' Restoring KeyPreview on leaving lets Enter move between the other fields again.
        Me.KeyPreview = True
    End Sub

End Class
