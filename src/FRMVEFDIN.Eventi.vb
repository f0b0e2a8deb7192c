' Event handlers for a form that opens and shows a single document: it binds the on-screen
' controls to the columns of the TESTMAG table, prepares the business object oCleFdin and the
' dataset dsFdin on Load, and on first activation restores the last document key or opens the
' document named in the call parameters. The key fields (type, year, series, number) all feed
' edNumDoc, and every change to type, year or series resets the number to 0, so a number is never
' reused with a different key. GctlTipoDoc holds the document type whose rules were last applied
' by GctlSetRoules. On closing, a pending document must be saved or restored before the form may
' close, and the key is stored for the next opening.
Imports SytaVan.CLN__STD
Imports SytaVan.CLN_DATA
Imports SytaVan.CLDP__MAIN
Imports SytaVan.CLVE__STD
Imports SytaVan.CLVE__DOC
Imports SytaVan.CLBE__GLOB
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports SytaVan.CLVE__CONST

Partial Public Class FRMVEFDIN
    Inherits FRM__CHIL

    ''' <summary>
    ''' Maps each control to its TESTMAG column by name, then hands the whole form to
    ''' NTSFormAddDataBinding with dcFdin; the xx_ columns feed the description labels next to the
    ''' matching tm_ code fields.
    ''' </summary>
    Public Overridable Sub Bindcontrols()

        ' The Finally block resets bNonValidare even when binding throws; otherwise oCleFdin would
        ' keep skipping its validation for the rest of the session.
        Try

            'questo servo serve per evitare di far scattare le routine ed i controlli nel reposition
            '(solo in fase di apertura quando i dati sono appena sati caricati nel dataset 
            oCleFdin.bNonValidare = True

            'Bindaggio tabella TESTMAG
            NTSFormClearDataBinding(Me)
            ckTm_flevas.NTSText.NTSDbField = "testmag.tm_flevas"
            ckTm_flbolli.NTSText.NTSDbField = "testmag.Tm_flbolli"
            ckTm_flspinc.NTSText.NTSDbField = "testmag.tm_flspinc"
            ckTm_scorpo.NTSText.NTSDbField = "testmag.tm_scorpo"
            edTm_cambio.NTSDbField = "testmag.tm_cambio"
            edTm_valuta.NTSDbField = "testmag.tm_valuta"
            edTm_scont2.NTSDbField = "testmag.tm_scont2"
            edTm_scont1.NTSDbField = "testmag.tm_scont1"
            edTm_scopag.NTSDbField = "testmag.tm_scopag"
            edTm_codpaga.NTSDbField = "testmag.tm_codpaga"
            edTm_codpaga2.NTSDbField = "testmag.tm_codpaga2"
            edTm_datapag.NTSDbField = "testmag.tm_datapag"
            edTm_listino.NTSDbField = "testmag.tm_listino"
            edTm_subcommeca.NTSDbField = "testmag.tm_subcommeca"
            edTm_codcfam.NTSDbField = "testmag.tm_codcfam"
            edTm_codcena.NTSDbField = "testmag.tm_codcena"
            edTm_commeca.NTSDbField = "testmag.tm_commeca"
            edTm_codbanc.NTSDbField = "testmag.tm_codbanc"
            edTm_banc2.NTSDbField = "testmag.tm_banc2"
            edTm_banc1.NTSDbField = "testmag.tm_banc1"
            edTm_cab.NTSDbField = "testmag.tm_cab"
            edTm_abi.NTSDbField = "testmag.tm_abi"
            edTm_vettor.NTSDbField = "testmag.tm_vettor"
            edTm_magimp.NTSDbField = "testmag.tm_magimp"
            edTm_magaz2.NTSDbField = "testmag.tm_magaz2"
            edTm_riferim.NTSDbField = "testmag.tm_riferim"
            edTm_codese.NTSDbField = "testmag.tm_codese"
            edTm_magaz.NTSDbField = "testmag.tm_magaz"
            edtm_codagen.NTSDbField = "testmag.tm_codagen"
            edTm_tipobf.NTSDbField = "testmag.tm_tipobf"
            edTm_annotco.NTSDbField = "testmag.tm_annotco"
            edTm_codstag.NTSDbField = "testmag.tm_codstag"
            edtm_codagen2.NTSDbField = "testmag.tm_codagen2"
            edTm_totprov2.NTSDbField = "testmag.tm_totprov2"
            edTm_totprov.NTSDbField = "testmag.tm_totprov"
            edTm_impprov.NTSDbField = "testmag.tm_impprov"
            edTm_datpar.NTSDbField = "testmag.tm_datpar"
            edTm_numpar.NTSDbField = "testmag.tm_numpar"
            edTm_alfpar.NTSDbField = "testmag.tm_alfpar"
            edTm_annpar.NTSDbField = "testmag.tm_annpar"
            edTm_pesonetto.NTSDbField = "testmag.tm_pesonetto"
            edTm_peso.NTSDbField = "testmag.tm_peso"
            edTm_totcoll.NTSDbField = "testmag.tm_totcoll"
            edTm_porto.NTSDbField = "testmag.tm_porto"
            cbTm_acuradi.NTSDbField = "testmag.tm_acuradi"
            edTm_vettor2.NTSDbField = "testmag.tm_vettor2"
            edTm_coddest2.NTSDbField = "testmag.tm_coddest2"
            edTm_codaspe.NTSDbField = "testmag.tm_codaspe"
            edTm_aspetto.NTSDbField = "testmag.tm_aspetto"
            edTm_caustra.NTSDbField = "testmag.tm_caustra"
            edTm_abbuonov.NTSDbField = "testmag.tm_abbuonov"
            edTm_abbuono.NTSDbField = "testmag.tm_abbuono"
            edTm_pagatov.NTSDbField = "testmag.tm_pagatov"
            edTm_pagato.NTSDbField = "testmag.tm_pagato"
            edTm_pagato2.NTSDbField = "testmag.tm_pagato2"
            edTm_resto.NTSDbField = "testmag.tm_resto"
            edTm_totomagv.NTSDbField = "testmag.tm_totomagv"
            edTm_totomag.NTSDbField = "testmag.tm_totomag"
            edTm_totdocv.NTSDbField = "testmag.tm_totdocv"
            edTm_totdoc.NTSDbField = "testmag.tm_totdoc"
            edTm_totmercev.NTSDbField = "testmag.tm_totmercev"
            edTm_totmerce.NTSDbField = "testmag.tm_totmerce"
            edTm_bolliv.NTSDbField = "testmag.tm_bolliv"
            edTm_bolli.NTSDbField = "testmag.tm_bolli"
            edTm_speincv.NTSDbField = "testmag.tm_speincv"
            edTm_speinc.NTSDbField = "testmag.tm_speinc"
            edTm_speimbv.NTSDbField = "testmag.tm_speimbv"
            edTm_speimb.NTSDbField = "testmag.tm_speimb"
            edTm_speaccv.NTSDbField = "testmag.tm_speaccv"
            edTm_speacc.NTSDbField = "testmag.tm_speacc"
            edTm_note.NTSDbField = "testmag.tm_note"
            edTm_coddest.NTSDbField = "testmag.tm_coddest"
            edTm_conto.NTSDbField = "testmag.tm_conto"
            edTm_datdoc.NTSDbField = "testmag.tm_datdoc"
            edTm_controp.NTSDbField = "testmag.tm_controp"
            ckTm_vistato.NTSText.NTSDbField = "testmag.tm_vistato"
            lbXx_contfatt.NTSDbField = "testmag.xx_contfatt"
            edTm_contfatt.NTSDbField = "testmag.tm_contfatt"
            lbXx_controp.NTSDbField = "testmag.xx_controp"
            lbXx_codstag.NTSDbField = "testmag.xx_codstag"
            lbXx_tipobf.NTSDbField = "testmag.xx_tipobf"
            lbXx_valuta.NTSDbField = "testmag.xx_valuta"
            lbXx_codpaga.NTSDbField = "testmag.xx_codpaga"
            lbXx_codpaga2.NTSDbField = "testmag.xx_codpaga2"
            lbXx_commeca.NTSDbField = "testmag.xx_commeca"
            lbXx_codcfam.NTSDbField = "testmag.xx_codcfam"
            lbXx_codcena.NTSDbField = "testmag.xx_codcena"
            lbXx_codbanc.NTSDbField = "testmag.xx_codbanc"
            lbXx_vettor.NTSDbField = "testmag.xx_vettor"
            lbXx_magimp.NTSDbField = "testmag.xx_magimp"
            lbXx_magaz2.NTSDbField = "testmag.xx_magaz2"
            lbXx_codese.NTSDbField = "testmag.xx_codese"
            lbXx_magaz.NTSDbField = "testmag.xx_magaz"
            lbXx_codagen.NTSDbField = "testmag.xx_codagen"
            lbXx_codagen2.NTSDbField = "testmag.xx_codagen2"
            lbXx_porto.NTSDbField = "testmag.xx_porto"
            lbXx_vettor2.NTSDbField = "testmag.xx_vettor2"
            lbXx_coddest2.NTSDbField = "testmag.xx_coddest2"
            lbXx_caustra.NTSDbField = "testmag.xx_caustra"
            lbXx_coddest.NTSDbField = "testmag.xx_coddest"
            lbXx_conto.NTSDbField = "testmag.xx_conto"
            ckTm_autpag.NTSText.NTSDbField = "testmag.tm_autpag"

            ' Tabella CAUSCAP
            lbXx_causcap.NTSDbField = "testmag.xx_causcap"
            ' Each code field here is paired with an xx_ label that shows the description for the
            ' code.
            edTm_causcap.NTSDbField = "testmag.tm_causcap"

            ' Tabella CAUSA
            lbXx_causale.NTSDbField = "testmag.xx_causale"
            edTm_causale.NTSDbField = "testmag.tm_causale"

            'Bindaggi di controlli personalizzati per il visualizzatore
            ckTm_flbolli.NTSText.NTSDbField = "testmag.Tm_flbolli"
            ckTm_flprov.NTSText.NTSDbField = "testmag.tm_flprov"
            ckTm_flscdb.NTSText.NTSDbField = "testmag.tm_flscdb"
            edTm_numprot.NTSDbField = "testmag.tm_numprot"
            edTm_alfpro.NTSDbField = "testmag.tm_alfpro"
            edTm_nregiva.NTSDbField = "testmag.tm_nregiva"
            edTm_datregef.NTSDbField = "testmag.tm_datregef"
            edTm_numregef.NTSDbField = "testmag.tm_numregef"
            ckTm_flcont.NTSText.NTSDbField = "testmag.tm_flcont"
            lbXx_codrsta.NTSDbField = "testmag.xx_codrsta"
            edTm_codrsta.NTSDbField = "testmag.tm_codrsta"
            lbXx_codport.NTSDbField = "testmag.xx_codport"
            edTm_codport.NTSDbField = "testmag.tm_codport"
            lbXx_codntra.NTSDbField = "testmag.xx_codntra"
            edTm_codntra.NTSDbField = "testmag.tm_codntra"

            ' The two declaration fields are bound to xx_ columns, not to tm_ columns.
            edTm_dianno.NTSDbField = "testmag.xx_dianno"
            edTm_dinumero.NTSDbField = "testmag.xx_dinumero"

            ' Must come after every NTSDbField assignment, because the binding is built from the
            ' field names set above.
            NTSFormAddDataBinding(dcFdin, Me)

            'gestione flag di non validazione
        Catch ex As Exception
            SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            oCleFdin.bNonValidare = False
        End Try
    End Sub

    Public Overridable Sub FRMVEFDIN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Neither local is read below; every failed step leaves through Me.Close() : Return
        ' instead.
        Dim bExecCorretta As Boolean = True
        Dim bNoDoc As Boolean = True

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Caricamento combo
            CaricaCombo()

            ' Inizializzazione dei controlli
            InitControls()

            'Chiamata a LeggePevePeac(),LeggiRegistro(), sempre propedeutiche all'apertura di nuovo documento
            If Not oCleFdin.LeggePevePeac() Then
                Me.Close() : Return
            End If
            If Not oCleFdin.LeggiRegistro() Then
                Me.Close() : Return
            End If

            ' Apertura delle tabelle
            If Not oCleFdin.ApriDoc(DittaCorrente, True, "B", 0, " ", 0, dsFdin) Then
                Me.Close() : Return
            End If

            ' Bindaggio visualizzatore
            dcFdin.DataSource = dsFdin.Tables("TESTMAG")
            dcFdinDDT.DataSource = dsFdin.Tables("ELENCODDT")
            dsFdin.AcceptChanges()

            ' Inizializzazione gestione evento
            SetStato(STATO_DATA.NonEditabile, False) ' Devo chiamare setstato per inizializzare la classe
            ' Clearing GctlTipoDoc makes the next type comparison in
            ' cbTipoDoc_SelectedIndexChanged always differ, so the rules and labels get applied
            ' again.
            GctlTipoDoc = "" ' necessario per forzare l'assegnazione delle label

            GctlSetRoules()

            ' Gestione modifica dei controlli per l'utente
            ' Modifica codice di pagamento, sconto pagamento e flag spese incasso
            If oCleFdin.bConsentiModifCodPagaSc Then
                edTm_codpaga.Enabled = True
                edTm_scopag.Enabled = True
            Else
                edTm_codpaga.Enabled = False
                edTm_scopag.Enabled = False
            End If

            If oCleFdin.bConsentiModifFlspinc Then
                ckTm_flspinc.Enabled = True
            Else
                ckTm_flspinc.Enabled = False
            End If
            ' The document-flow button is always disabled on load.
            tlbFlussoDoc.Enabled = False

            ' Scheda dichiarazione
            If oCleFdin.bModDII And oCleFdin.bCollega_MG_DI Then
                GctlSetVisEnab(fmDichiarazioni, True)
            Else
                fmDichiarazioni.Visible = False
            End If

            ' Versione Friendly
            If FRIENDLY Then
                tlbOggettiAssociati.Visible = False
                tlbZoomBanche.Visible = False
                tlbImportaPVR.Visible = False
                tlbEmail.Visible = False
            End If

        Catch ex As Exception
            SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Public Overridable Sub FRMVEFDIN_ActivatedFirst(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ActivatedFirst
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Carica variabile cambiamento stato
            ' Carica ultimo documento aperto
            oCleFdin.bStornaDDTResoForn = CBool(oMenu.GetSettingBus("BSVEFDIN", "OPZIONI", ".", "StornaDDTResoForn", "0", " ", "0"))

            ' Restores the key of the last document from the values FormClosing saved; the
            ' defaults are type "D", the current year and a single-space series.
            cbTipoDoc.SelectedValue = oMenu.GetSettingBus("BNVEFDIN", "Recent", ".", "LastTipoDoc", " ", " ", "D")
            edAnnoDoc.Text = oMenu.GetSettingBus("BNVEFDIN", "Recent", ".", "LastAnnoDoc", System.DateTime.Now.Year.ToString, " ", System.DateTime.Now.Year.ToString)
            ' PadLeft(1) turns an empty stored series into " ", the same value
            ' edAlfdoc_TextChanged enforces.
            edSerieDoc.Text = oMenu.GetSettingBus("BNVEFDIN", "Recent", ".", "LastSerieDoc", " ", " ", " ").PadLeft(1)
            ' Called directly so the rules for the restored type are applied and the number reset,
            ' as if the user had picked the type.
            cbTipoDoc_SelectedIndexChanged(cbTipoDoc, Nothing)

            ' Gestione apertura documento da chiamate a ACCOUNT/ESPLODI
            If Not oCallParams Is Nothing Then
                If oCallParams.strParam <> "" Then
                    ' The parameter string holds fields split by ';': function, document type,
                    ' year, series and a number, e.g. "NUOD;D;<year>;A;42"; fewer than five fields
                    ' make an index access throw, which goes to GestError.
                    Dim aPar() As String = oCallParams.strParam.Split(";"c)
                    Dim strFunzione As String = aPar(0)

                    ' NUOD creates a new document and puts the number into the account field,
                    ' while any other function opens the existing document with that number.
                    If strFunzione = "NUOD" Then       ' Chiamata da ESPLODI distinta
                        If tlbNuovo.Visible And tlbNuovo.Enabled Then
                            ' The requested type must exist in the combo's source rows; if it does
                            ' not, Exit Sub leaves the form on the restored key, and the Finally
                            ' block still runs.
                            If cbTipoDoc.DataSource.Select("cod = '" & aPar(1) & "'").Length = 0 Then Exit Sub
                            cbTipoDoc.SelectedValue = aPar(1)
                            edAnnoDoc.Text = aPar(2)
                            edSerieDoc.Text = aPar(3)
                            tlbNuovo_ItemClick(tlbNuovo, Nothing)
                            ' If creating the document produced no rows in dttET, the account is
                            ' not set.
                            If oCleFdin.dttET.Rows.Count = 0 Then Exit Sub
                            ' NTSCInt makes "42" or "042" the account 42; NTSTextDB writes the
                            ' value to the bound field.
                            edTm_conto.NTSTextDB = NTSCInt(aPar(4)).ToString
                        End If
                    Else                           ' Chiamata da ACCOUNTING
                        If tlbApri.Visible And tlbApri.Enabled Then
                            If cbTipoDoc.DataSource.Select("cod = '" & aPar(1) & "'").Length = 0 Then Exit Sub
                            cbTipoDoc.SelectedValue = aPar(1)
                            edAnnoDoc.Text = aPar(2)
                            edSerieDoc.Text = aPar(3)
                            edNumDoc.Text = NTSCInt(aPar(4)).ToString
                            tlbApri_ItemClick(tlbApri, Nothing)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Public Overridable Sub FRMVEFDIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The document panel is visible only while a document is open: with Save enabled it
            ' must save successfully, otherwise RipristinaDocumento must succeed, and a failure of
            ' either keeps the form open.
            If tsFdin.Visible Then
                If tlbSalva.Enabled Then
                    If Not Salva(0, True) Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Else
                    If Not RipristinaDocumento() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If

            ' A window closed before its first display (its Load failed) never showed the user's last
            ' document: it leaves the saved one as it is
            If Not NTSActiveFirstOccured Then Exit Sub

            ' Salva memoria ultimo documento
            If edAnnoDoc.Text <> "1900" Then
                oMenu.SaveSettingBus("BNVEFDIN", "Recent", ".", "LastTipoDoc", cbTipoDoc.SelectedValue.ToString, " ", "NS.", "...", "...")
                oMenu.SaveSettingBus("BNVEFDIN", "Recent", ".", "LastAnnoDoc", edAnnoDoc.Text, " ", "NS.", "...", "...")
                oMenu.SaveSettingBus("BNVEFDIN", "Recent", ".", "LastSerieDoc", edSerieDoc.Text, " ", "NS.", "...", "...")
            End If

        Catch ex As Exception
            SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' When the account field has focus, autocompletion searches suppliers for types "K" and "("
    ''' and customers for every other type; other fields keep the table the caller asked for.
    ''' </summary>
    Public Overrides Function NTSGetDataAutocompletamento(ByVal strTabName As String, ByVal strDescr As String, ByVal IsCrmUser As Boolean, ByRef dsOut As DataSet) As Boolean
        Dim bRisultato As Boolean

        Try
            If edTm_conto.ContainsFocus() Then
                Select Case cbTipoDoc.SelectedValue.ToString
                    Case "K", "("
                        strTabName = "ANAGRA_FOR"
                    Case Else
                        strTabName = "ANAGRA_CLI"
                End Select
            End If
            ' If an exception occurs, bRisultato keeps its default False, and that is what gets
            ' returned.
            bRisultato = MyBase.NTSGetDataAutocompletamento(strTabName, strDescr, IsCrmUser, dsOut)

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        Return bRisultato
    End Function

    ''' <summary>
    ''' The rules are reapplied only when edNumDoc already has a field name and the type differs
    ''' from GctlTipoDoc, so picking the same type again only resets the number.
    ''' </summary>
    Public Overridable Sub cbTipoDoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoDoc.SelectedIndexChanged
        Try
            edNumDoc.Text = "0"
            If Not edNumDoc.strNomeCampo = "" Then
                ' SelectedValue is an Object, so this comparison is late-bound; GctlTipoDoc is
                ' updated before GctlSetRoules runs, and the rules read the new type.
                If GctlTipoDoc <> cbTipoDoc.SelectedValue Then
                    GctlTipoDoc = cbTipoDoc.SelectedValue
                    GctlSetRoules()
                End If
            End If

        Catch ex As Exception
            SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edAnnoDoc_ValidatedAndChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edAnnoDoc.ValidatedAndChanged
        Try
            ' A new year makes any typed number stale, so it goes back to 0.
            edNumDoc.Text = "0"
        Catch ex As Exception
            SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edAlfdoc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edSerieDoc.TextChanged
        Try
            ' An empty series becomes a single space; assigning it raises TextChanged again, but
            ' the text is no longer empty, so it stops there.
            If edSerieDoc.Text = "" Then edSerieDoc.Text = " "
        Catch ex As Exception
            SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edAlfdoc_ValidatedAndChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edSerieDoc.ValidatedAndChanged
        Dim strSerie As String = ""

        Try
            ' The series is normalised through TestSerieMaxLen and then upper-cased, e.g. "a"
            ' becomes "A"; each value is assigned only when it differs, so no extra change events
            ' are raised.
            strSerie = SytaVan.CLN__STD.TestSerieMaxLen(Me.edSerieDoc.Text, False)

            If strSerie <> Me.edSerieDoc.Text Then
                Me.edSerieDoc.Text = strSerie
            End If
            If Me.edSerieDoc.Text <> Me.edSerieDoc.Text.ToUpper Then
                Me.edSerieDoc.Text = Me.edSerieDoc.Text.ToUpper
            End If

            Me.edNumDoc.Text = "0"

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edNumDoc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles edNumDoc.KeyDown
        Try
            ' Enter opens the document only when the number is positive and Open is enabled; Val
            ' reads the leading digits, so "12x" counts as 12 and "" as 0.
            If e.KeyCode = Keys.Enter And Val(edNumDoc.Text) > 0 And tlbApri.Enabled Then
                tlbApri_ItemClick(Me, Nothing)
                Me.NTSKeyDownEnterNotEmulateTabNow()
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edTm_conto_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_conto.ValidatedAndChanged
        Try
            'Solo se ho qualcosa da visualizzare posso dare accesso all'utente
            If oCleFdin Is Nothing Then Return
            ' An account of 0 means no real document: the panel and the linked-document buttons
            ' are disabled; any other account enables the panel and lets BloccaSbloccaControlli
            ' set each control.
            If NTSCInt(edTm_conto.Text) = 0 Then
                ' Non ho un documento effettivo
                ' Bloccare accesso, bloccare documenti collegati
                GctlSetVisEnab(edTm_conto, False)
                tsFdin.Enabled = False
                tlbImportaPVR.Enabled = False
                tlbZoomBanche.Enabled = False
            Else
                tsFdin.Enabled = True
                BloccaSbloccaControlli()
            End If

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edTm_codpaga_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_codpaga.Validated
        Try

            If oCleFdin Is Nothing Then Return

            ' The payment date is disabled for payment code 0 and for every type but 4; type 4
            ' goes through GctlSetVisEnab instead of a plain Enabled = False.
            If NTSCInt(edTm_codpaga.Text) = 0 Then
                edTm_datapag.Enabled = False
            Else
                If oCleFdin.GetTipoPag(edTm_codpaga.Text) = 4 Then
                    GctlSetVisEnab(edTm_datapag, False)
                Else
                    edTm_datapag.Enabled = False
                End If
            End If

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ckTm_flscdb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckTm_flscdb.CheckedChanged
        Try
            ' When checked, the local-currency charge, stamp and total fields go through
            ' GctlSetVisEnab, and the foreign-currency ones too only when a currency code other
            ' than 0 is set; when unchecked, all six are plainly disabled.
            If ckTm_flscdb.Checked Then
                GctlSetVisEnab(edTm_speinc, False)
                GctlSetVisEnab(edTm_bolli, False)
                GctlSetVisEnab(edTm_totomag, False)

                If NTSCInt(edTm_valuta.Text) <> 0 Then
                    GctlSetVisEnab(edTm_speincv, False)
                    GctlSetVisEnab(edTm_bolliv, False)
                    GctlSetVisEnab(edTm_totomagv, False)
                End If
            Else
                edTm_speinc.Enabled = False
                edTm_bolli.Enabled = False
                edTm_totomag.Enabled = False

                edTm_speincv.Enabled = False
                edTm_bolliv.Enabled = False
                edTm_totomagv.Enabled = False
            End If

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class
