' Configures every control on the FRMVEFDIN_F form before it is shown: toolbar icons and tooltips,
' a small code/description table of document types, and parameters for the header edit fields and
' the linked-DDT grid columns. Each parameter call receives oMenu and a caption from oApp.Tr (a
' numeric key plus Italian default text). Numeric fields also get a display format, width and
' range, lookup fields get a table number, and check boxes get "S"/"N" as their checked/unchecked
' values. The lookup table oTb and the nine-decimal format sNumFormat are built first and then
' reused by both the header and the grid, so they must exist before the grid columns are set. All
' of this runs between InitControlsBeginEndInit(Me, False) and InitControlsBeginEndInit(Me, True),
' and any error goes to GestError instead of reaching the caller.
Imports BEVEFDIN
Imports BN__STD
Imports SytaVan.CLN__STD
Imports SytaVan.CLDOCUMENTI

Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

    ''' <summary>
    ''' Overridable, so a derived form can replace or extend the setup. The order is fixed: icons,
    ''' then the document-type table, then header fields, then grid columns and grid permissions,
    ''' and last the customization hook NTSScriptExec("InitControls", Me, Nothing). Because the hook
    ''' runs last, a script sees the controls already configured and can change any parameter set
    ''' here. Header amounts use width 13 with range -9999999999 to 99999999999, and discount fields
    ''' use width 6 with range -100 to 100.
    ''' </summary>
    Public Overridable Sub InitControls()

        ' Holds the cod/val pairs for document types. It is built locally and handed to the
        ' tm_tipork grid column, which is its only use in this method.
        Dim oTb As DataTable
        ' Custom numeric pattern with thousands grouping and nine decimals. It is shared by the
        ' header exchange-rate field edTm_cambio and the grid column tm_cambio, so both show rates
        ' at the same precision. Under .NET custom numeric formatting, 1234.5 renders as
        ' 1,234.500000000 with a comma group separator.
        Dim sNumFormat As String = "#,##0.000000000"

        ' Opens the init bracket with False before any control is touched. The matching call with
        ' True sits after the Try block, so both calls run whether or not setup fails.
        InitControlsBeginEndInit(Me, False)

        Try

            ' Shows the wait cursor for the whole setup. Both the success path and the Catch block
            ' put it back to the default, so an error does not leave the form stuck with the wait
            ' cursor.
            Cursor = Cursors.WaitCursor

            '####################################################################################
            'BARRE ICONE
            '####################################################################################

            '-----ICONE MODIFICA
            Try

                ' Each glyph path is oApp.ChildImageDir joined to a fixed file name with a
                ' backslash. For example, a directory value of Images gives Images\new.gif. The
                ' inner Try makes an exception from any assignment here skip the remaining icon
                ' lines only, and setup continues with the tooltips.
                tlbNuovo.GlyphPath = oApp.ChildImageDir & "\new.gif"
                tlbApri.GlyphPath = oApp.ChildImageDir & "\open.gif"
                tlbSalva.GlyphPath = oApp.ChildImageDir & "\save.gif"
                tlbCancella.GlyphPath = oApp.ChildImageDir & "\delete.gif"
                tlbRipristina.GlyphPath = oApp.ChildImageDir & "\restore.gif"
                tlbZoom.GlyphPath = oApp.ChildImageDir & "\zoom.gif"
                tlbStrumenti.GlyphPath = oApp.ChildImageDir & "\options.gif"
                tlbStampa.GlyphPath = oApp.ChildImageDir & "\print.gif"
                tlbStampaVideo.GlyphPath = oApp.ChildImageDir & "\prnscreen.gif"
                tlbStampaPdf.GlyphPath = oApp.ChildImageDir & "\pdf.gif"
                tlbGuida.GlyphPath = oApp.ChildImageDir & "\help.gif"
                tlbEsci.GlyphPath = oApp.ChildImageDir & "\exit.gif"

            Catch ex As Exception

            End Try

            ' Runs after the glyph block, whether that block finished or stopped early on an
            ' exception.
            tlbMain.NTSSetToolTip()

            '------------------------------------------------------------------------------------
            'INIZIO GESTIONE TABELLE CLN--37
            '[20/01/2014]
            '------------------------------------------------------------------------------------

            oTb = New DataTable
            ' The column names cod and val must match the strings passed to
            ' tm_tipork.NTSSetParamCMB. Renaming either one here without changing that call breaks
            ' the link between the grid column and this table.
            With oTb
                .Columns.Add("cod", GetType(String))
                .Columns.Add("val", GetType(String))

                ' Each code is a single letter and appears once. A grid row whose stored type is M
                ' is paired with the text "DDT ricevuto". A code that is not listed here has no
                ' matching row in this table.
                .Rows.Add("A", "Fattura Imm. emessa")
                .Rows.Add("B", "DDT emesso")
                .Rows.Add("C", "Corrispettivo emesso")
                .Rows.Add("E", "Nota di Addeb. emessa")
                .Rows.Add("F", "Ric.Fiscale Emessa")
                .Rows.Add("I", "Riemissione Ric.Fiscali")
                .Rows.Add("J", "Nota Accr. ricevuta")
                .Rows.Add("L", "Fattura Imm. ricevuta")
                .Rows.Add("M", "DDT ricevuto")
                .Rows.Add("N", "Nota Accr. emessa")
                .Rows.Add("S", "Fatt.Ric.Fisc. Emessa")
                .Rows.Add("T", "Carico da produzione")
                .Rows.Add("U", "Scarico a produzione")
                .Rows.Add("W", "Nota di prelievo")
                .Rows.Add("Z", "Bolla di mov. interna")
                ' Marks the added rows as Unchanged, so the table starts with no pending additions
                ' and any later change tracking starts from this filled state.
                .AcceptChanges()
            End With
            '------------------------------------------------------------------------------------
            'FINE GESTIONE TABELLE CLN--37
            '[20/01/2014]
            '------------------------------------------------------------------------------------

            '----------------------------------------------------
            'PARAMETRI CONTROLLI
            '----------------------------------------------------

            '---- CONTROLLI DI TESTATA -----------------------

            '-----TrasportaCura
            cbTm_acuradi.NTSSetParam(oApp.Tr(Me, 128230023230663757, "Tipo trasporto"))
            '-----TipoDocumento
            cbTipoDoc.NTSSetParam(oApp.Tr(Me, 128230023230819930, "Tipo documento"))
            '-----Tm_cambio
            edTm_cambio.NTSSetParam(oMenu, oApp.Tr(Me, 128230023230976103, "Cambio"), sNumFormat, 20, 0, 99999999)
            '-----Tm_valuta
            edTm_valuta.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023231132276, "Codice valuta"), 301)
            '----Tm_scont2
            edTm_scont2.NTSSetParam(oMenu, oApp.Tr(Me, 128230023231288449, "Sconto 2"), oApp.FormatSconti, 6, -100, 100)
            '-----Tm_scont1
            edTm_scont1.NTSSetParam(oMenu, oApp.Tr(Me, 128230023231444622, "Sconto 1"), oApp.FormatSconti, 6, -100, 100)
            '-----Tm_scopag
            edTm_scopag.NTSSetParam(oMenu, oApp.Tr(Me, 128230023231600795, "Sconto pagamento"), oApp.FormatSconti, 6, -100, 100)
            '-----Tm_codpaga
            edTm_codpaga.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023231756968, "Pagamento"), 215)
            '-----Tm_listino
            edTm_listino.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023231913141, "Numero listino"), 193)
            '-----Tm_commeca
            edTm_commeca.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232069314, "Commessa"), 10)
            '-----Tm_subcommeca
            edTm_subcommeca.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232225487, "Sub commessa"), 11, False)
            '-----Tm_codcena
            edTm_codcena.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232537833, "Centro di CA"), 97)
            '-----Tm_codbanc
            edTm_codbanc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232694006, "Codice Ns. Banca"), 62)
            '-----Tm_banc2
            edTm_banc2.NTSSetParam(oMenu, oApp.Tr(Me, 128230023232850179, "Descrizione Filiale"), 50)
            '-----Tm_banc1
            edTm_banc1.NTSSetParam(oMenu, oApp.Tr(Me, 128230023233006352, "Descrizione Banca"), 50)
            '-----Tm_cab
            edTm_cab.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233162525, "Codice CAB"), 49)
            '-----Tm_abi
            edTm_abi.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233318698, "Codice ABI"), 48)
            '-----Tm_vettor
            edTm_vettor.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233474871, "Codice vettore/spedizioniere"), 304)
            '-----Tm_magimp
            edTm_magimp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233631044, "Magazzino Impegni"), 200)
            '-----Tm_magaz2
            edTm_magaz2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233787217, "Magazzino 2"), 200)
            '-----Tm_flevas
            ckTm_flevas.NTSSetParam(oMenu, oApp.Tr(Me, 128230023234411909, "Flag Evaso"), "S", "N")
            '-----Tm_flbolli
            ckTm_flbolli.NTSSetParam(oMenu, oApp.Tr(Me, 128230023234880428, "Flag Addebito spese per bolli"), "S", "N")
            '----Tm_flspinc
            ckTm_flspinc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023235036601, "Flag Addebito spese di incasso"), "S", "N")
            '-----Tm_scorpo
            ckTm_scorpo.NTSSetParam(oMenu, oApp.Tr(Me, 128230023235192774, "Flag Scorporo"), "S", "N")
            '-----Tm_riferim
            edTm_riferim.NTSSetParam(oMenu, oApp.Tr(Me, 128230023235348947, "Riferimenti"), 50, True)
            '-----Tm_codese
            edTm_codese.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023235661293, "Esenzione IVA"), 110)
            '-----Tm_magaz
            edTm_magaz.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023235817466, "Magazzino"), 200)
            '-----Tm_codagen
            edtm_codagen.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023235973639, "Agente"), 69)
            '-----Tm_tipobf
            edTm_tipobf.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023236129812, "Tipo bolla/fattura"), 283)
            '-----Tm_totprov
            edTm_totprov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023237691542, "Totale provvigioni"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_impprov
            edTm_impprov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023237847715, "Imponibile provvigioni"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_datpar
            edTm_datpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238003888, "Data partita"), True)
            '-----Tm_numpar
            edTm_numpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238160061, "Numero partita"), "#,##0", 9, 0, 999999999)
            '-----Tm_alfpar
            edTm_alfpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238316234, "Serie partita"), SerieMaxLen, False)
            '-----Tm_annpar
            edTm_annpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238472407, "Anno partita"), "0", 4, 0, 2099)
            '----- Tm_pesonetto
            edTm_pesonetto.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238628580, "Peso netto"), oApp.FormatQta)
            '-----Tm_peso
            edTm_peso.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238784753, "Peso lordo"), oApp.FormatQta)
            '-----Tm_totcoll
            edTm_totcoll.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238940926, "Totale colli"), "#,##0")
            '-----Tm_porto
            edTm_porto.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239097099, "Porto"), 225, True)
            '-----Tm_vettor2
            edTm_vettor2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239253272, "Vettore 2"), 304)
            '-----Tm_coddest2
            edTm_coddest2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239409445, "Destinazione diversa 2"), 8)
            '-----Tm_codaspe
            edTm_codaspe.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239565618, "Codice aspetto esteriore dei beni"), 59)
            '-----Tm_aspetto
            edTm_aspetto.NTSSetParam(oMenu, oApp.Tr(Me, 128230023239721791, "Aspetto esteriore dei beni"), 30)
            '-----Tm_caustra
            edTm_caustra.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239877964, "Causale del trasporto"), 87)
            '-----Totalev
            edTotalev.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240034137, "Totale in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Totale
            edTotale.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240190310, "Totale"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Residuov
            edResiduov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240346483, "Residuo in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Residuo
            edResiduo.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240502656, "Residuo"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_abbuonov
            edTm_abbuonov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240658829, "Abbuono in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_abbuono
            edTm_abbuono.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240815002, "Abbuono"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_pagatov
            edTm_pagatov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240971175, "Incassato in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_pagato
            edTm_pagato.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241127348, "Incassato"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_pagato2
            edTm_pagato2.NTSSetParam(oMenu, oApp.Tr(Me, 129587623425439453, "Incassato 2"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_resto
            edTm_resto.NTSSetParam(oMenu, oApp.Tr(Me, 129587626623144531, "Resto"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_totomagv
            edTm_totomagv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241283521, "Omaggi in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_totomag
            edTm_totomag.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241439694, "Omaggi"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_totdocv
            edTm_totdocv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241595867, "Totale documento in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_totdoc
            edTm_totdoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241752040, "Totale documento"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----TotIvav
            edTotIvav.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241908213, "Totale IVA in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----TotIva
            edTotIva.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242064386, "Totale IVA"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----TotImponibv
            edTotImponibv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242220559, "Totale imponibile in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----TotImponib
            edTotImponib.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242376732, "Totale imponibile"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----TotSpesev
            edTotSpesev.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242532905, "Totale spese di trasporto in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----TotSpese
            edTotSpese.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242689078, "Totale spese di trasporto"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_totmercev
            edTm_totmercev.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242845251, "Totale netto in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_totmerce
            edTm_totmerce.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243001424, "Totale netto"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_bolliv
            edTm_bolliv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243157597, "Bolli in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_bolli
            edTm_bolli.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243313770, "Bolli"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_speincv
            edTm_speincv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243469943, "Spese di incasso in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_speinc
            edTm_speinc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243626116, "Spese di incasso"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_speimbv
            edTm_speimbv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243782289, "Spese di imballo in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_speimb
            edTm_speimb.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243938462, "Spese di imballo"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_speaccv
            edTm_speaccv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244094635, "Spese di trasporto in valuta"), oApp.FormatImpVal, 13, -9999999999, 99999999999)
            '-----Tm_speacc
            edTm_speacc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244250808, "Spese di trasporto"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            '-----Tm_note
            edTm_note.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244406981, "Note"), 0)
            '-----Tm_coddest
            edTm_coddest.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023244563154, "Destinazione diversa"), 8)
            '-----Tm_conto
            edTm_conto.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023244719327, "Codice cliente/fornitore"), 3)
            ' Set after NTSSetParamTabe so that 11 is the final value, whatever length the lookup
            ' setup may have assigned. The customer/supplier code field uses lookup table 3.
            edTm_conto.nMaxLen = 11
            ' The DevExpress editor limit is set to the same 11 so that typing and the control's
            ' own length check agree.
            edTm_conto.Properties.MaxLength = 11
            '-----edAnnoDoc
            edAnnoDoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244875500, "Anno documento"), "0", 4, 1900, 2099)
            '-----edSerieDoc
            edSerieDoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245031673, "Serie documento"), SerieMaxLen, False)
            '-----edNumDoc
            edNumDoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245187846, "Numero documento"), "0", 9, 0, 999999999)
            '-----Tm_datdoc
            edTm_datdoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245344019, "Data documento"), False)
            '-----Tm_datapag
            edTm_datapag.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245500192, "Data decorrenza primo pagamento"), False)
            '-----Tm_controp
            edTm_controp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023245812538, "Codice contropartita"), 127)
            '-----Tm_contfatt
            edTm_contfatt.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128517034673828000, "Conto fatturazione"), 4)
            '-----Tm_autpag
            ckTm_autpag.NTSSetParam(oMenu, oApp.Tr(Me, 128653592254843750, "Aut. pag."), "S", "N")
            '-----Tm_causcap
            edTm_causcap.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592256875000, "Causale scarico a produzione"), 87)
            '-----Tm_causale
            edTm_causale.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592257343750, "Causale di magazzino"), 87)
            '-----Tm_flprov
            ckTm_flprov.NTSSetParam(oMenu, oApp.Tr(Me, 128653592268906250, "Provvigioni estratte"), "S", "N")
            '-----Tm_flscdb
            ckTm_flscdb.NTSSetParam(oMenu, oApp.Tr(Me, 128653592274375000, "Sblocca castelletti"), "S", "N")
            '-----Tm_numprot
            edTm_numprot.NTSSetParam(oMenu, oApp.Tr(Me, 128653592281718750, "Numero protocollo"), "0")
            '-----Tm_alfpro
            edTm_alfpro.NTSSetParam(oMenu, oApp.Tr(Me, 129945200901945543, "Serie protocollo"), SerieMaxLen, True)
            '-----Tm_nregiva
            edTm_nregiva.NTSSetParam(oMenu, oApp.Tr(Me, 128653592281875000, "Numereo registro IVA"), "0")
            '----Tm_datregef
            edTm_datregef.NTSSetParam(oMenu, oApp.Tr(Me, 128653592282343750, "Data registrazione in prima nota"), True)
            '-----Tm_numregef
            edTm_numregef.NTSSetParam(oMenu, oApp.Tr(Me, 128653592282500000, "Numero registrazione in prima nota"), "0")
            '----Tm_flcont
            ckTm_flcont.NTSSetParam(oMenu, oApp.Tr(Me, 128653592282656250, "Documento contabilizzato"), "S", "N")
            '----Tm_codrsta 
            edTm_codrsta.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592284062500, "Codice regime statistico"), 247)
            '----Tm_codport
            edTm_codport.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592284687500, "Codice modalità di trasporto"), 205, True)
            '----Tm_codntra
            edTm_codntra.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592285000000, "Natura transazione"), 211)
            '----Tm_vistato
            ckTm_vistato.NTSSetParam(oMenu, oApp.Tr(Me, 128715001915468750, "Vistato"), "S", "N")
            '----Tm_codpaga2
            edTm_codpaga2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 129587613781757812, "Pagamento 2"), 215)

            '----- Forzatura Indie Visibile nello Zoom
            edNumDoc.NTSForzaVisZoom = True


            '----------------------------------------------
            'DDT collegati
            '----------------------------------------------
            grvDDT.Enabled = False

            ' The grid is disabled just before this call, and the three NTSAllow flags further
            ' down are all False, so this setup leaves the linked-DDT list display-only. The
            ' column setup that follows mirrors header fields such as year, series, number,
            ' currency, exchange rate and partita data.
            grvDDT.NTSSetParam(oMenu, oApp.Tr(Me, 128723557193750000, "DDT collegati"))

            ' Uses oTb, which is why the table is filled before this line. The control gets the
            ' whole table plus the names of its text column and its code column.
            tm_tipork.NTSSetParamCMB(oMenu, oApp.Tr(Me, 128723560560937500, "Tipo doc"), oTb, "val", "cod")
            ' The range here is 0 to 2099, while the header year edAnnoDoc accepts 1900 to 2099. A
            ' grid year below 1900 is therefore within this column's range but outside the header
            ' field's. The "0" format shows the number without group separators.
            tm_anno.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560561093750, "Anno doc"), "0", 4, 0, 2099)
            ' Uses the same SerieMaxLen as edSerieDoc, edTm_alfpar and edTm_alfpro, so a series
            ' that fits one of those fields also fits this column.
            tm_serie.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128723560561250000, "Serie doc"), SerieMaxLen, True)
            ' Width 9 and range 0 to 999999999 match edNumDoc and edTm_numpar exactly, so any
            ' nine-digit number fits without truncation.
            tm_numdoc.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560561406250, "Numero doc"), "0", 9, 0, 999999999)
            ' Uses the same NTSSetParamDATA call and True argument as the partita date column
            ' tm_datpar.
            tm_datdoc.NTSSetParamDATA(oMenu, oApp.Tr(Me, 128723560561562500, "Data doc"), True)
            ' Uses the same FormatImporti format as the header amount fields, but width 15 and no
            ' minimum or maximum are passed, unlike the header totals, which use width 13 and
            ' explicit bounds.
            tm_totdoc.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560561718750, "Totale doc"), oApp.FormatImporti, 15)
            ' Uses lookup table 301, the same table as the header currency field edTm_valuta, so
            ' grid and header codes resolve against the same list.
            tm_valuta.NTSSetParamNUMTabe(oMenu, oApp.Tr(Me, 128723560561875000, "Valuta"), 301)
            ' Uses the same sNumFormat, width 20 and range 0 to 99999999 as the header
            ' edTm_cambio. Changing one without the other makes the grid and header show rates
            ' differently.
            tm_cambio.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560562031250, "Cambio"), sNumFormat, 20, 0, 99999999)
            ' Same format, width and range as the header partita year edTm_annpar.
            tm_annpar.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560562187500, "Anno Par"), "0", 4, 0, 2099)
            ' Uses the shared series length SerieMaxLen, like the header partita series
            ' edTm_alfpar.
            tm_alfpar.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128723560562343750, "Serie par"), SerieMaxLen, True)
            ' Same format, width and range as tm_numdoc above.
            tm_numpar.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560562500000, "Numero par"), "0", 9, 0, 999999999)
            ' Uses the same True argument as the document date column tm_datdoc.
            tm_datpar.NTSSetParamDATA(oMenu, oApp.Tr(Me, 128723560562656250, "Data par"), True)
            ' Uses table 8, the same table as the header edTm_coddest and edTm_coddest2 fields.
            tm_coddest.NTSSetParamNUMTabe(oMenu, oApp.Tr(Me, 128723560562812500, "Destinaz. 1"), 8)
            ' Uses table 69, the same table as the header agent field edtm_codagen.
            tm_codagen.NTSSetParamNUMTabe(oMenu, oApp.Tr(Me, 128723560562968750, "Agente"), 69)
            ' This is a standalone edit, not a grid column. It uses oApp.FormatQta, the same
            ' quantity format as the net and gross weight fields.
            edTotQuant.NTSSetParam(oMenu, oApp.Tr(Me, 129606327435107422, "Totale quantità"), oApp.FormatQta)

            '-----------Set Default DDT collegati
            grvDDT.NTSAllowDelete = False
            ' This flag and the two around it are all set to False together with the grid's
            ' Enabled = False above. Turning editing back on would need each of these changed, not
            ' just one.
            grvDDT.NTSAllowInsert = False
            ' Set before the customization hook runs, so a script can still enable updates on the
            ' grid.
            grvDDT.NTSAllowUpdate = False

            '-------------------------------------------------------------------------------------------------
            '----------------------------------------------------------------------------------
            '--- INIZIO BLOCCO CODICE AGGIUNTO PER LE PERSONALIZZAZIONI DEI CLIENTI --------
            'NEL CASO PREVEDERE NEL METODO SCRIPTINITCONTROLS.SQL IL TRATTAMENTO DEI PARAMETRI DEI CONTROLLO
            NTSScriptExec("InitControls", Me, Nothing)
            '---- FINE BLOCCO CODICE AGGIUNTO PER LE PERSONALIZZAZIONI DEI CLIENTI --------
            '----------------------------------------------------------------------------------
            '-------------------------------------------------------------------------------------------------

            Cursor = Cursors.Default

        Catch ex As Exception

            ' Needed here because the reset at the end of the Try block is skipped when an
            ' exception jumps to this handler.
            Cursor = Cursors.Default

            ' Passes the exception, the form and the application's error-info and log-file
            ' settings to GestError. Nothing is rethrown, so the caller sees a normal return even
            ' when setup stopped partway through.
            Dim sTitolo As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

        ' Closes the bracket opened at the start with True. It runs after both a normal finish and
        ' a handled error, so the form always leaves init mode even when some controls kept their
        ' designer defaults.
        InitControlsBeginEndInit(Me, True)

    End Sub

End Class
