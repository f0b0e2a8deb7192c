' Event handlers for the document form FRMVEFDIN_F, which edits one document header held in dsFdin
' and shown through dcFdin (TESTMAG table) and dcFdinDDT (ELENCODDT table), with oCleFdin doing
' the data work. Load fills the combos and controls, reads the parameters and register through
' oCleFdin, and opens an initial document before the binding sources are set; the form closes if
' any of those steps fails. On first activation the last type, year and series are restored from
' the BNVEFDIN settings, and an optional semicolon-separated call parameter either creates or
' opens a document. Closing saves or restores the document and stores the settings again. The
' remaining handlers enable or disable header fields from their values, link and unlink DDTs
' through a zoom, and copy the due-date installments back from a modal form.
Imports SytaVan.CLN__STD
Imports SytaVan.CLN__CFG
Imports System.Data.SqlClient
Imports SytaVan.CLE__APP

''' <summary>
''' Class FRMVEFDIN_F 
''' </summary>
''' <remarks></remarks>
Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

    ''' <summary>
    '''   FRMVEFDIN_F.Bindcontrols
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Overridable Sub Bindcontrols()
        ' The bNonValidare flag on oCleFdin stays raised for the whole rebinding and is lowered in
        ' Finally, so it is reset even when a control assignment or a binding call throws.
        Try
            oCleFdin.bNonValidare = True

            ' The old bindings are cleared before the field names are reassigned; the data binding
            ' is rebuilt only at the end, once every control carries its testmag field name.
            Call NTSFormClearDataBinding(Me)

            ' Check boxes take the field name on their inner NTSText control, while text boxes,
            ' combos and labels take it directly on NTSDbField.
            Me.ckTm_flevas.NTSText.NTSDbField = "testmag.tm_flevas"
            Me.ckTm_flbolli.NTSText.NTSDbField = "testmag.Tm_flbolli"
            Me.ckTm_flspinc.NTSText.NTSDbField = "testmag.tm_flspinc"
            Me.ckTm_scorpo.NTSText.NTSDbField = "testmag.tm_scorpo"

            Me.edTm_cambio.NTSDbField = "testmag.tm_cambio"
            Me.edTm_valuta.NTSDbField = "testmag.tm_valuta"

            Me.edTm_scont2.NTSDbField = "testmag.tm_scont2"
            Me.edTm_scont1.NTSDbField = "testmag.tm_scont1"
            Me.edTm_scopag.NTSDbField = "testmag.tm_scopag"
            Me.edTm_codpaga.NTSDbField = "testmag.tm_codpaga"
            Me.edTm_codpaga2.NTSDbField = "testmag.tm_codpaga2"
            Me.edTm_datapag.NTSDbField = "testmag.tm_datapag"
            Me.edTm_listino.NTSDbField = "testmag.tm_listino"
            Me.edTm_subcommeca.NTSDbField = "testmag.tm_subcommeca"
            Me.edTm_codcena.NTSDbField = "testmag.tm_codcena"
            Me.edTm_commeca.NTSDbField = "testmag.tm_commeca"
            Me.edTm_codbanc.NTSDbField = "testmag.tm_codbanc"
            Me.edTm_banc2.NTSDbField = "testmag.tm_banc2"
            Me.edTm_banc1.NTSDbField = "testmag.tm_banc1"
            Me.edTm_cab.NTSDbField = "testmag.tm_cab"
            Me.edTm_abi.NTSDbField = "testmag.tm_abi"
            Me.edTm_vettor.NTSDbField = "testmag.tm_vettor"
            Me.edTm_magimp.NTSDbField = "testmag.tm_magimp"
            Me.edTm_magaz2.NTSDbField = "testmag.tm_magaz2"
            Me.edTm_riferim.NTSDbField = "testmag.tm_riferim"
            Me.edTm_codese.NTSDbField = "testmag.tm_codese"
            Me.edTm_magaz.NTSDbField = "testmag.tm_magaz"
            Me.edtm_codagen.NTSDbField = "testmag.tm_codagen"
            Me.edTm_tipobf.NTSDbField = "testmag.tm_tipobf"
            Me.edTm_totprov.NTSDbField = "testmag.tm_totprov"
            Me.edTm_impprov.NTSDbField = "testmag.tm_impprov"
            Me.edTm_datpar.NTSDbField = "testmag.tm_datpar"
            Me.edTm_numpar.NTSDbField = "testmag.tm_numpar"
            Me.edTm_alfpar.NTSDbField = "testmag.tm_alfpar"
            Me.edTm_annpar.NTSDbField = "testmag.tm_annpar"
            Me.edTm_pesonetto.NTSDbField = "testmag.tm_pesonetto"
            Me.edTm_peso.NTSDbField = "testmag.tm_peso"
            Me.edTm_totcoll.NTSDbField = "testmag.tm_totcoll"
            Me.edTm_porto.NTSDbField = "testmag.tm_porto"
            Me.cbTm_acuradi.NTSDbField = "testmag.tm_acuradi"
            Me.edTm_vettor2.NTSDbField = "testmag.tm_vettor2"
            Me.edTm_coddest2.NTSDbField = "testmag.tm_coddest2"
            Me.edTm_codaspe.NTSDbField = "testmag.tm_codaspe"
            Me.edTm_aspetto.NTSDbField = "testmag.tm_aspetto"
            Me.edTm_caustra.NTSDbField = "testmag.tm_caustra"

            Me.edTm_abbuonov.NTSDbField = "testmag.tm_abbuonov"
            Me.edTm_abbuono.NTSDbField = "testmag.tm_abbuono"
            Me.edTm_pagatov.NTSDbField = "testmag.tm_pagatov"
            Me.edTm_pagato.NTSDbField = "testmag.tm_pagato"
            Me.edTm_pagato2.NTSDbField = "testmag.tm_pagato2"
            Me.edTm_resto.NTSDbField = "testmag.tm_resto"
            Me.edTm_totomagv.NTSDbField = "testmag.tm_totomagv"
            Me.edTm_totomag.NTSDbField = "testmag.tm_totomag"
            Me.edTm_totdocv.NTSDbField = "testmag.tm_totdocv"
            Me.edTm_totdoc.NTSDbField = "testmag.tm_totdoc"
            Me.edTm_totmercev.NTSDbField = "testmag.tm_totmercev"
            Me.edTm_totmerce.NTSDbField = "testmag.tm_totmerce"
            Me.edTm_bolliv.NTSDbField = "testmag.tm_bolliv"
            Me.edTm_bolli.NTSDbField = "testmag.tm_bolli"
            Me.edTm_speincv.NTSDbField = "testmag.tm_speincv"
            Me.edTm_speinc.NTSDbField = "testmag.tm_speinc"
            Me.edTm_speimbv.NTSDbField = "testmag.tm_speimbv"
            Me.edTm_speimb.NTSDbField = "testmag.tm_speimb"
            Me.edTm_speaccv.NTSDbField = "testmag.tm_speaccv"
            Me.edTm_speacc.NTSDbField = "testmag.tm_speacc"
            Me.edTm_note.NTSDbField = "testmag.tm_note"
            Me.edTm_coddest.NTSDbField = "testmag.tm_coddest"

            Me.edTm_conto.NTSDbField = "testmag.tm_conto"

            Me.edTm_datdoc.NTSDbField = "testmag.tm_datdoc"
            Me.edTm_controp.NTSDbField = "testmag.tm_controp"
            Me.ckTm_vistato.NTSText.NTSDbField = "testmag.tm_vistato"
            ' Labels are bound to xx_ columns, each next to the tm_ code column of the same
            ' suffix, such as xx_controp beside tm_controp.
            Me.lbXx_contfatt.NTSDbField = "testmag.xx_contfatt"
            Me.edTm_contfatt.NTSDbField = "testmag.tm_contfatt"
            Me.lbXx_controp.NTSDbField = "testmag.xx_controp"
            Me.lbXx_tipobf.NTSDbField = "testmag.xx_tipobf"
            Me.lbXx_valuta.NTSDbField = "testmag.xx_valuta"
            Me.lbXx_codpaga.NTSDbField = "testmag.xx_codpaga"
            Me.lbXx_codpaga2.NTSDbField = "testmag.xx_codpaga2"
            Me.lbXx_commeca.NTSDbField = "testmag.xx_commeca"
            Me.lbXx_codcena.NTSDbField = "testmag.xx_codcena"
            Me.lbXx_codbanc.NTSDbField = "testmag.xx_codbanc"
            Me.lbXx_vettor.NTSDbField = "testmag.xx_vettor"
            Me.lbXx_magimp.NTSDbField = "testmag.xx_magimp"
            Me.lbXx_magaz2.NTSDbField = "testmag.xx_magaz2"
            Me.lbXx_codese.NTSDbField = "testmag.xx_codese"
            Me.lbXx_magaz.NTSDbField = "testmag.xx_magaz"
            Me.lbXx_codagen.NTSDbField = "testmag.xx_codagen"
            Me.lbXx_porto.NTSDbField = "testmag.xx_porto"
            Me.lbXx_vettor2.NTSDbField = "testmag.xx_vettor2"
            Me.lbXx_coddest2.NTSDbField = "testmag.xx_coddest2"
            Me.lbXx_caustra.NTSDbField = "testmag.xx_caustra"
            Me.lbXx_coddest.NTSDbField = "testmag.xx_coddest"
            Me.lbXx_conto.NTSDbField = "testmag.xx_conto"
            Me.ckTm_autpag.NTSText.NTSDbField = "testmag.tm_autpag"
            Me.lbXx_causcap.NTSDbField = "testmag.xx_causcap"
            Me.edTm_causcap.NTSDbField = "testmag.tm_causcap"
            Me.lbXx_causale.NTSDbField = "testmag.xx_causale"
            Me.edTm_causale.NTSDbField = "testmag.tm_causale"
            Me.ckTm_flbolli.NTSText.NTSDbField = "testmag.Tm_flbolli"
            Me.ckTm_flprov.NTSText.NTSDbField = "testmag.tm_flprov"

            Me.ckTm_flscdb.NTSText.NTSDbField = "testmag.tm_flscdb"
            Me.edTm_numprot.NTSDbField = "testmag.tm_numprot"
            Me.edTm_alfpro.NTSDbField = "testmag.tm_alfpro"
            Me.edTm_nregiva.NTSDbField = "testmag.tm_nregiva"
            Me.edTm_datregef.NTSDbField = "testmag.tm_datregef"
            Me.edTm_numregef.NTSDbField = "testmag.tm_numregef"
            Me.ckTm_flcont.NTSText.NTSDbField = "testmag.tm_flcont"

            Me.lbXx_codrsta.NTSDbField = "testmag.xx_codrsta"
            Me.edTm_codrsta.NTSDbField = "testmag.tm_codrsta"
            Me.lbXx_codport.NTSDbField = "testmag.xx_codport"
            Me.edTm_codport.NTSDbField = "testmag.tm_codport"
            Me.lbXx_codntra.NTSDbField = "testmag.xx_codntra"
            Me.edTm_codntra.NTSDbField = "testmag.tm_codntra"

            ' The binding is done last, against dcFdin, after all field names above are set.
            Call NTSFormAddDataBinding(dcFdin, Me)

        Catch ex As Exception
            Dim strEx As String = ""
            ' Any binding error is reported through GestError; the returned text is not used
            ' further and the flag is still reset in Finally.
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            oCleFdin.bNonValidare = False
        End Try
    End Sub

    ' Riscrittura procedura di load per abilitare alcune funzionalità in fase di inserimento.

    ''' <summary>
    ''' Evento di caricamento form: carico le combo...
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub FRMVEFDIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bOk As Boolean = True
        Dim bFirstActivated As Boolean = True

        Try
            ' The wait cursor is restored in Finally, whatever path leaves the method.
            Me.Cursor = Cursors.WaitCursor
            ' carico le combo

            CaricaCombo()

            ' inizializzo i controlli
            InitControls()

            ' inizializzo il comportamento del from
            If Not oCleFdin.LeggePevePeac() Then
                ' If the parameter read fails the form closes and Exit Sub skips the register read
                ' and the document open, so the steps run strictly in this order.
                Me.Close()
                Exit Sub
            End If

            If Not oCleFdin.LeggiRegistro() Then
                Me.Close()
                Exit Sub
            End If

            ' The first document is opened with type "B", year 0, series " " and number 0 into
            ' dsFdin; on failure the form closes, and since nothing follows the If no Exit Sub is
            ' needed.
            If Not oCleFdin.ApriDoc(DittaCorrente, True, "B", 0, " ", 0, dsFdin) Then
                Me.Close()
            Else
                ' The header binding source points at TESTMAG and the grid source at ELENCODDT;
                ' AcceptChanges then marks the freshly loaded rows as unchanged.
                dcFdin.DataSource = dsFdin.Tables("TESTMAG")
                dcFdinDDT.DataSource = dsFdin.Tables("ELENCODDT")
                dsFdin.AcceptChanges()

                ' The form starts as not editable, and GctlTipoDoc is emptied so that the next
                ' type change in cbTipoDoc_SelectedIndexChanged always sees a difference and
                ' reapplies the rules.
                SetStato(STATO_DATA.NonEditabile, False)
                GctlTipoDoc = ""
                GctlSetRoules()

                ' Modifica 22/04/2013
                ' Abilitazione dei campi pagamento e sconto
                If oCleFdin.bConsentiModifCodPagaSc Then
                    ' Payment code and payment discount are enabled together or disabled together,
                    ' following the single oCleFdin flag bConsentiModifCodPagaSc.
                    Me.edTm_codpaga.Enabled = True
                    Me.edTm_scopag.Enabled = True
                Else
                    Me.edTm_codpaga.Enabled = False
                    Me.edTm_scopag.Enabled = False
                End If

                If oCleFdin.bConsentiModifFlspinc Then
                    ' The tm_flspinc check box follows its own flag, bConsentiModifFlspinc,
                    ' independent of the payment fields.
                    Me.ckTm_flspinc.Enabled = True
                Else
                    Me.ckTm_flspinc.Enabled = False
                End If

                Me.tlbFlussoDoc.Enabled = False

            End If

        Catch ex As Exception
            Dim strEx As String = ""
            ' Load errors are only reported; the cursor is still reset in Finally.
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Evento di attivazione prima vota della form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub FRMVEFDIN_ActivatedFirst(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ActivatedFirst
        Dim strEx As String = ""
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The last type, year and series are read from the BNVEFDIN "Recent" settings; the
            ' year falls back to the current year.
            Me.cbTipoDoc.SelectedValue = oMenu.GetSettingBus("BNVEFDIN", "Recent", ".", "LastTipoDoc", " ", " ", "D")
            Me.edAnnoDoc.Text = oMenu.GetSettingBus("BNVEFDIN", "Recent", ".", "LastAnnoDoc", DateTime.Now.Year.ToString, " ", DateTime.Now.Year.ToString)
            ' PadLeft(1) guarantees at least one character, so a stored empty series becomes " ",
            ' the same rule edAlfdoc_TextChanged keeps.
            Me.edSerieDoc.Text = oMenu.GetSettingBus("BNVEFDIN", "Recent", ".", "LastSerieDoc", " ", " ", " ").PadLeft(1)
            ' Called explicitly so the number is reset to 0 and the rules are applied for the
            ' restored type even when setting SelectedValue raises no index change.
            cbTipoDoc_SelectedIndexChanged(cbTipoDoc, Nothing)

            ' Controllo se ho dei parametri passati da ambienti esterni. Templati, bottoni e agenda
            ' Solo se i diritti e il tipo documento sono ok allora passo al nuovo/apri o cerca
            If Not oCallParams Is Nothing Then
                ' The parameter is split on ';' as action;type;year;series;value, for example
                ' "NUOD;<type>;<year>;<series>;<account>"; "NUOD" creates a new document and any
                ' other action opens one, with the fifth field as the document number. Fewer than
                ' five fields make the indexing throw, which is caught and reported below.
                If oCallParams.strParam <> "" Then
                    Dim aParams As String() = oCallParams.strParam.Split(";"c)
                    Select Case aParams(0)
                        Case "NUOD"
                            ' The external request is honoured only when the New button is both
                            ' visible and enabled; otherwise it is ignored without a message.
                            If Me.tlbNuovo.Visible And Me.tlbNuovo.Enabled Then
                                ' The requested type must exist in the combo's data source; an
                                ' unknown type stops here without changing the form.
                                If Me.cbTipoDoc.DataSource.Select("cod = '" & aParams(1) & "'").Length = 0 Then Exit Sub
                                Me.cbTipoDoc.SelectedValue = aParams(1)
                                Me.edAnnoDoc.Text = aParams(2)
                                Me.edSerieDoc.Text = aParams(3)

                                ' The New handler is run first; if it leaves no header row in
                                ' dttET there is nothing to fill, so the method stops before
                                ' touching the account.
                                tlbNuovo_ItemClick(Me.tlbNuovo, Nothing)
                                If oCleFdin.dttET.Rows.Count = 0 Then Exit Sub

                                ' Nei parametri passati vi è anche il codice cliente
                                Me.edTm_conto.NTSTextDB = NTSCInt(aParams(4)).ToString
                            End If

                        Case Else
                            ' Opening follows the same checks as creating, but depends on the Open
                            ' button's visibility and enabled state.
                            If Me.tlbApri.Visible And Me.tlbApri.Enabled Then
                                If Me.cbTipoDoc.DataSource.Select("cod = '" & aParams(1) & "'").Length = 0 Then Exit Sub
                                Me.cbTipoDoc.SelectedValue = aParams(1)
                                Me.edAnnoDoc.Text = aParams(2)
                                Me.edSerieDoc.Text = aParams(3)
                                ' The number goes through NTSCInt, so a field such as "007" is
                                ' shown as "7" before the Open handler reads it.
                                Me.edNumDoc.Text = NTSCInt(aParams(4)).ToString
                                tlbApri_ItemClick(Me.tlbApri, Nothing)
                            End If

                    End Select

                End If
            End If

        Catch ex As Exception
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Evento di chiusura form - Chiedo eventuale salvataggio documento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub FRMVEFDIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' A visible tab set means a document is on screen: with Save enabled it is saved,
            ' otherwise it is restored. Either call returning False cancels the close so the user
            ' stays on the document.
            If Me.tsFdin.Visible = True Then
                If Me.tlbSalva.Enabled Then
                    If Not Salva(0, True) Then
                        e.Cancel = True
                        Return
                    End If
                Else
                    If Not RipristinaDocumento() Then
                        e.Cancel = True
                        Return
                    End If
                End If
            End If

            ' A window closed before its first display (its Load failed) never showed the user's last
            ' document: it leaves the saved one as it is
            If Not Me.NTSActiveFirstOccured Then Exit Sub

            ' The type, year and series are stored only when the year text is not "1900"; the next
            ' first activation reads them back.
            If Me.edAnnoDoc.Text <> "1900" Then
                oMenu.SaveSettingBus("BNVEFDIN", "Recent", ".", "LastTipoDoc", Me.cbTipoDoc.SelectedValue.ToString, " ", "NS.", "...", "...")
                oMenu.SaveSettingBus("BNVEFDIN", "Recent", ".", "LastAnnoDoc", Me.edAnnoDoc.Text, " ", "NS.", "...", "...")
                oMenu.SaveSettingBus("BNVEFDIN", "Recent", ".", "LastSerieDoc", Me.edSerieDoc.Text, " ", "NS.", "...", "...")
            End If

        Catch ex As Exception
            Dim strEx As String = ""
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Per evitare il problema dell'abilitazione dei campi autocompletati faccio una dereferenziazione
    ''' del codice ANAGRA e in base al valore del campo TM_TIPOBF
    ''' </summary>
    ''' <param name="strTabName"></param>
    ''' <param name="strDescr"></param>
    ''' <param name="IsCrmUser"></param>
    ''' <param name="dsOut"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function NTSGetDataAutocompletamento(ByVal strTabName As String, _
                                                          ByVal strDescr As String, _
                                                          ByVal IsCrmUser As Boolean, _
                                                          ByRef dsOut As DataSet) As Boolean
        Try

            ' The lookup table is replaced only while the account field has focus; every other
            ' autocomplete request passes its table name through unchanged.
            If Me.edTm_conto.ContainsFocus Then
                ' Se sono nelle varie Autofattura o in Nota di credito su fornitore
                'allora cerco nei fornitori...
                Dim iTipoBF As Integer
                ' Types "K" and "(" make iTipoBF 1 and search ANAGRA_FOR; every other type leaves
                ' it 0 and searches ANAGRA_CLI.
                Select Case cbTipoDoc.SelectedValue.ToString
                    Case "K", "("
                        iTipoBF = 1
                    Case Else
                        iTipoBF = 0
                End Select

                If iTipoBF <> 0 Then
                    strTabName = "ANAGRA_FOR"
                Else
                    strTabName = "ANAGRA_CLI"
                End If
            End If

            ' The base lookup does the search with the possibly replaced name; if anything throws,
            ' the function returns the Boolean default False and dsOut is left as the base call
            ' left it.
            NTSGetDataAutocompletamento = MyBase.NTSGetDataAutocompletamento(strTabName, strDescr, IsCrmUser, dsOut)

        Catch ex As Exception
            Dim strError As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

    ''' <summary>
    ''' Evento: cambia la combo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub cbTipoDoc_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTipoDoc.SelectedIndexChanged
        Try
            ' Every type change resets the number to 0; the rules are reapplied only when edNumDoc
            ' has a field name and the type differs from the one last applied, which GctlTipoDoc
            ' records.
            Me.edNumDoc.Text = "0"
            If Not Me.edNumDoc.strNomeCampo = "" Then
                If GctlTipoDoc <> Me.cbTipoDoc.SelectedValue Then
                    GctlTipoDoc = Me.cbTipoDoc.SelectedValue
                    GctlSetRoules()
                End If
            End If
        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Evento di modifica o convalida dell'anno documento
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Sub edAnnoDoc_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edAnnoDoc.ValidatedAndChanged
        Try
            ' Ad ogni cambiamento di anno ripristino il numero a 0
            Me.edNumDoc.Text = "0"
        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Evento di modifica o convalida della Serie 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub edAlfdoc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edSerieDoc.TextChanged
        Try
            ' An empty series becomes a single space; assigning Text raises this event again, but
            ' " " is not "" so it stops after one round.
            If Me.edSerieDoc.Text = "" Then Me.edSerieDoc.Text = " "
        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Evento di modifica o convalida della Serie 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub edAlfdoc_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edSerieDoc.ValidatedAndChanged
        Dim strSel As String = ""
        Try
            ' The series is first cut by TestSerieMaxLen and written back only if the result
            ' differs, then upper-cased, so "ab" becomes "AB"; the number is reset as for a year
            ' change.
            strSel = CLN__STD.TestSerieMaxLen(Me.edSerieDoc.Text, False)
            If strSel <> Me.edSerieDoc.Text Then
                Me.edSerieDoc.Text = strSel
            End If

            ' Tutto in Maiuscolo
            If Me.edSerieDoc.Text <> Me.edSerieDoc.Text.ToUpper Then
                Me.edSerieDoc.Text = Me.edSerieDoc.Text.ToUpper
            End If

            Me.edNumDoc.Text = "0"
        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Pressione tasti sul numero documento: con Invio apro il documento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub edNumDoc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles edNumDoc.KeyDown
        Try
            ' Enter opens the document only for a positive number with Open enabled; Val returns 0
            ' for text such as "abc", so non-numeric input does nothing. The three conditions use
            ' And, so all are evaluated.
            If e.KeyCode = Keys.Enter And Val(Me.edNumDoc.Text) > 0 And Me.tlbApri.Enabled Then
                tlbApri_ItemClick(Me, Nothing)
                Me.NTSKeyDownEnterNotEmulateTabNow()
            End If

        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Evento di modifica della Testata - Abilito/Disabilito gli altri controlli della testata
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub edTm_conto_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_conto.ValidatedAndChanged
        Try
            ' The guard covers events raised before oCleFdin exists. An account of 0 disables the
            ' account field through GctlSetVisEnab and the whole tab set; any other value enables
            ' the tabs and lets BloccaSbloccaControlli set the field states.
            If oCleFdin Is Nothing Then Exit Sub
            If NTSCInt(Me.edTm_conto.Text) = 0 Then
                ' Disabilito tutto
                GctlSetVisEnab(Me.edTm_conto, False)
                Me.tsFdin.Enabled = False
            Else
                ' Abilito per il salvataggio
                Me.tsFdin.Enabled = True
                BloccaSbloccaControlli()
            End If
        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Evento di perdita focus del codice Pagamento in Testata
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub edTm_codpaga_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_codpaga.Validated
        Try
            If oCleFdin Is Nothing Then Exit Sub
            ' With no payment code the payment date is disabled. Only when GetTipoPag returns 4
            ' does GctlSetVisEnab decide its state; every other payment type leaves it disabled.
            If NTSCInt(Me.edTm_codpaga.Text) = 0 Then
                Me.edTm_datapag.Enabled = False
            Else
                If oCleFdin.GetTipoPag(Me.edTm_codpaga.Text) = 4 Then
                    GctlSetVisEnab(Me.edTm_datapag, False)
                Else
                    Me.edTm_datapag.Enabled = False
                End If
            End If
        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Evento di modifica dello SCORPORA - Abilito/Disabilito il resto dell'imponibile come segue
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub ckTm_flscdb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTm_flscdb.CheckedChanged
        Try
            ' When checked, GctlSetVisEnab decides the collection expenses, stamps and total
            ' fields; the currency copies with the v suffix are handled only when tm_valuta is not
            ' 0. When unchecked, all six fields are disabled.
            If Me.ckTm_flscdb.Checked Then
                ' Spese incasso
                GctlSetVisEnab(Me.edTm_speinc, False)
                GctlSetVisEnab(Me.edTm_bolli, False)
                GctlSetVisEnab(Me.edTm_totomag, False)
                If NTSCInt(Me.edTm_valuta.Text) <> 0 Then
                    GctlSetVisEnab(Me.edTm_speincv, False)
                    GctlSetVisEnab(Me.edTm_bolliv, False)
                    GctlSetVisEnab(Me.edTm_totomagv, False)
                End If
            Else
                Me.edTm_speinc.Enabled = False
                Me.edTm_bolli.Enabled = False
                Me.edTm_totomag.Enabled = False
                Me.edTm_speincv.Enabled = False
                Me.edTm_bolliv.Enabled = False
                Me.edTm_totomagv.Enabled = False
            End If
        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' Evento di cambiata pagina nel TabControl
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Overridable Sub tsFdin_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tsFdin.SelectedPageChanged
        Try
            ' Page changes raised while the form is unloading are ignored.
            If oCleFdin.bInUnload Then Exit Sub

            Me.Cursor = Cursors.WaitCursor

            ' Controllo e provo a calcolare la somma dei ddt
            If Me.tsFdin.SelectedTabPageIndex = 2 And Me.tsFdin.Visible Then
                If NTSCDec(edTotQuant.Text) = 0 Then
                    Me.edTotQuant.Text = Format(oCleFdin.CalcolaSommaQtaDTTCollegati(dsFdin.Tables("ELENCODDT")), oApp.FormatQta)
                End If
            End If

        Catch ex As Exception
            Dim strEx As String
            strEx = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '---------------------------------------------------------------------------------------------
    'Pulsanti della scheda
    '---------------------------------------------------------------------------------------------
    Public Overridable Sub cmdModifScad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdModifScad.Click
        Dim frmScad As FRMVEDTS1 = Nothing
        Try
            ' Pending input in the current control is validated before the installments form reads
            ' the same oCleFdin, which is handed to FRMVEDTS1 directly.
            ValidaLastControl()
            frmScad = NTSNewFormModal("FRMVEDTS1")
            ' If Init fails, or the user leaves without confirming (bOk false), the header is not
            ' touched; the form is disposed in Finally in every case.
            If Not frmScad.Init(oMenu, Nothing, DittaCorrente) Then Exit Sub
            frmScad.oCleFdin = oCleFdin
            frmScad.ShowDialog()
            If Not frmScad.bOk Then Exit Sub

            ' Le rate tornano in testata e vengono salvate con il documento
            For k As Integer = 1 To 8
                With oCleFdin.dttET.Rows(0)
                    .Item("tm_tippaga_" & k) = NTSCInt(CType(frmScad.pnSpese.Controls("cbTm_tippaga_" & k), NTSComboBox).SelectedValue)
                    ' An empty date is stored as DBNull rather than converted, so cleared
                    ' installments have no due date.
                    If CType(frmScad.pnSpese.Controls("edTm_datsca_" & k), NTSTextBoxData).Text = "" Then
                        .Item("tm_datsca_" & k) = DBNull.Value
                    Else
                        .Item("tm_datsca_" & k) = NTSCDate(CType(frmScad.pnSpese.Controls("edTm_datsca_" & k), NTSTextBoxData).Text)
                    End If
                    .Item("tm_impsca_" & k) = NTSCDec(CType(frmScad.pnSpese.Controls("edTm_impsca_" & k), NTSTextBoxNum).Text)
                    .Item("tm_impscav_" & k) = NTSCDec(CType(frmScad.pnSpese.Controls("edTm_impscav_" & k), NTSTextBoxNum).Text)
                End With
            Next
            ' The document is flagged as changed once all eight installments are written.
            oCleFdin.bHasChanges = True

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not frmScad Is Nothing Then frmScad.Dispose()
        End Try
    End Sub

    Public Overridable Sub cmdCastelletti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCastelletti.Click
        Dim FrmMsg As FRM__MSG2 = Nothing
        Dim strMess As String = ""
        Try
            ValidaLastControl()
            ' One text line is built per VAT row from CalcolaCastelletti: the code padded left to
            ' 3, the description padded right to 25 (longer text is not cut) and both amounts
            ' formatted and padded to 13; for example code "5" becomes "  5".
            For Each dtrIva As DataRow In oCleFdin.CalcolaCastelletti.Rows
                strMess = strMess & NTSCStr(dtrIva("codiva")).PadLeft(3) & " " & NTSCStr(dtrIva("descr")).PadRight(25) & _
                          oApp.Tr(Me, 130415988402832304, " Imponibile ") & Format(dtrIva("imponibile"), oApp.FormatImporti).PadLeft(13) & _
                          oApp.Tr(Me, 130415988402832305, "  Imposta ") & Format(dtrIva("imposta"), oApp.FormatImporti).PadLeft(13) & vbCrLf
            Next
            ' The summary is shown in a modal message form with the zoom and cancel buttons
            ' hidden; the form is disposed in Finally.
            FrmMsg = NTSNewFormModal("FRM__MSG2")
            FrmMsg.Init(oMenu, Nothing, DittaCorrente, Nothing)
            FrmMsg.cmdZoom.Visible = False
            FrmMsg.cmdAnnulla.Visible = False
            FrmMsg.edMess.Text = strMess
            FrmMsg.Text = oApp.Tr(Me, 130415988402832306, "Castelletti IVA")
            FrmMsg.ShowDialog()

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not FrmMsg Is Nothing Then FrmMsg.Dispose()
        End Try
    End Sub

    Public Overridable Sub cmdDDTAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDDTAdd.Click
        ' The zoom gets the account, the list of DDTs still to invoice and a type of "B" when the
        ' selected document type is issued by IsDocumentoEmesso, otherwise "M".
        Dim myZoomPar As New CLE__PATB
        Try
            ValidaLastControl()
            ' Elenco dei DDT del conto non ancora fatturati
            myZoomPar.lContoCF = oCleFdin.lContoCF
            myZoomPar.strTipo = IIf(oCleFdin.IsDocumentoEmesso(cbTipoDoc.SelectedValue), "B", "M")
            myZoomPar.dttElenco = oCleFdin.ElencoDDTDaFatturare
            ' strIn is cleared before the zoom and checked after it: still empty means nothing was
            ' chosen. The chosen DDT comes back in the year, series and number fields of
            ' myZoomPar.
            NTSZOOM.strIn = ""
            NTSZOOM.ZoomStrIn("ZOOMDDT", DittaCorrente, myZoomPar)
            If NTSZOOM.strIn = "" Then Exit Sub
            If Not oCleFdin.CollegaDDT(myZoomPar.strTipo, myZoomPar.nAnno, myZoomPar.strAlfpar, myZoomPar.lNumpar) Then Exit Sub
            ' After a successful link the binding is refreshed, the quantity total is reset to "0"
            ' for recomputation on the third tab, and the control states are recalculated.
            dcFdin.CurrencyManager.Refresh()
            Me.edTotQuant.Text = "0"
            BloccaSbloccaControlli()

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdDDTDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDDTDel.Click
        Dim dtrDDT As DataRow
        Try
            dtrDDT = grvDDT.GetFocusedDataRow
            If dtrDDT Is Nothing Then Exit Sub
            ' The user confirms before unlinking; answering No leaves the link. The DDT key is
            ' taken from the focused grid row's tm_tipork, tm_anno, tm_serie and tm_numdoc.
            If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 130415988402832307, "Togliere dalla fattura il DDT |" & NTSCStr(dtrDDT("tm_numdoc")) & "|?")) = DialogResult.No Then Exit Sub
            If Not oCleFdin.ScollegaDDT(NTSCStr(dtrDDT("tm_tipork")), NTSCInt(dtrDDT("tm_anno")), NTSCStr(dtrDDT("tm_serie")), NTSCInt(dtrDDT("tm_numdoc"))) Then Exit Sub
            ' Same refresh sequence as after linking, so the grid, the quantity total and the
            ' control states follow the removal.
            dcFdin.CurrencyManager.Refresh()
            Me.edTotQuant.Text = "0"
            BloccaSbloccaControlli()

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdDDTMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDDTMod.Click
        Dim dtrDDT As DataRow
        Try
            dtrDDT = grvDDT.GetFocusedDataRow
            If dtrDDT Is Nothing Then Exit Sub
            ' The DDT form is started as a child with an "APRI;type;year;series;number" parameter,
            ' the same semicolon layout this form parses on first activation.
            oMenu.RunChild("SytaVan", "FRMVEDDT", oApp.Tr(Me, 130415988402832308, "Documenti di trasporto"), DittaCorrente, "", "", Nothing, _
                           "APRI;" & NTSCStr(dtrDDT("tm_tipork")) & ";" & NTSCStr(dtrDDT("tm_anno")) & ";" & NTSCStr(dtrDDT("tm_serie")) & ";" & NTSCStr(dtrDDT("tm_numdoc")), True, True)

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edTm_alfpar_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_alfpar.Validated

        Dim cValue As String
        cValue = ""
        Try

            ' The reference series is cut with TestSerieMaxLen and written back only when it
            ' changes; unlike the document series it is not upper-cased.
            cValue = TestSerieMaxLen(edTm_alfpar.Text, False)
            If cValue <> edTm_alfpar.Text Then
                edTm_alfpar.Text = cValue
            End If

            Exit Sub
        Catch exc As Exception
            CLN__STD.GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edTm_alfpro_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_alfpro.Validated

        Dim cValue As String
        cValue = ""
        Try

            ' Same length rule applied to the protocol series.
            cValue = TestSerieMaxLen(edTm_alfpro.Text, False)
            If cValue <> edTm_alfpro.Text Then
                edTm_alfpro.Text = cValue
            End If

            Exit Sub
        Catch exc As Exception
            CLN__STD.GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' Nelle note Invio va a capo invece di passare al campo successivo
    Public Overridable Sub edTm_note_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_note.Enter
        ' Key preview is off while the notes field has focus and back on in edTm_note_Leave; the
        ' two handlers work as a pair, so removing one leaves the form with key preview stuck in
        ' one state.
        Me.KeyPreview = False
    End Sub

    Public Overridable Sub edTm_note_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_note.Leave
        Me.KeyPreview = True
    End Sub

End Class
