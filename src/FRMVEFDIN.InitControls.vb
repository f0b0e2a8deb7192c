' Sets up the controls of FRMVEFDIN in one pass: toolbar glyphs from oApp.ChildImageDir, then each
' header editor, check box and combo through the NTSSetParam family with a label from oApp.Tr,
' then the read-only DDT grid and its columns. The pass is bracketed by
' InitControlsBeginEndInit(Me, False) and InitControlsBeginEndInit(Me, True), and the form script
' named "InitControls" runs last, once the built-in settings are in place. Failures are handled
' locally: glyph errors are dropped, and any other exception goes to GestError, so the method
' returns normally either way.
Option Strict Off
Option Explicit On

Imports SytaVan.CLN__STD

Partial Public Class FRMVEFDIN
	Inherits SytaVan.FRM__CHIL
	
	
	''' <summary>
	''' Overridable, so a derived form can replace the whole setup; an override that skips the base
	''' call also skips the begin/end bracket, the tooltips and the script hook.
	''' </summary>
	Public Overridable Sub InitControls()
		' Opened with False here and closed with True at the end; the closing call sits outside
		' the outer Try, so it is reached after a caught failure as well.
		Me.InitControlsBeginEndInit(Me, False)
		Dim l_formatnum As String
		
		' Standard .NET custom numeric format with group separators and exactly nine decimals, so
		' 1234.5 shows as 1,234.500000000 under a culture using comma and dot. It is shared by the
		' header exchange-rate editor and the grid's exchange-rate column, so both display rates
		' alike.
		l_formatnum = "#,##0.000000000"
		
		Try
			' Glyph assignment has its own Try, so an exception while setting any toolbar glyph is
			' discarded and setup carries on with the tooltips and editors.
			Try
				
				' Wait cursor for the whole setup; both the normal path and the outer Catch put it
				' back to Cursors.Default.
				Me.Cursor = Cursors.WaitCursor
				
				
				'ToolStrip
				tlbNuovo.GlyphPath = oApp.ChildImageDir & "\new.gif"
				tlbApri.GlyphPath = oApp.ChildImageDir & "\open.gif"
				tlbSalva.GlyphPath = oApp.ChildImageDir & "\save.gif"
				tlbCancella.GlyphPath = oApp.ChildImageDir & "\delete.gif"
				tlbRipristina.GlyphPath = oApp.ChildImageDir & "\restore.gif"
				tlbZoom.GlyphPath = oApp.ChildImageDir & "\zoom.gif"
				tlbStrumenti.GlyphPath = oApp.ChildImageDir & "\options.gif"
				tlbStampa.GlyphPath = oApp.ChildImageDir & "\print.gif"
				tlbStampaVideo.GlyphPath = oApp.ChildImageDir & "\prnscreen.gif"
				tlbOggettiAssociati.GlyphPath = oApp.ChildImageDir & "\ole_1.gif"
				tlbStampaPdf.GlyphPath = oApp.ChildImageDir & "\pdf.gif"
				tlbGuida.GlyphPath = oApp.ChildImageDir & "\help.gif"
				tlbEsci.GlyphPath = oApp.ChildImageDir & "\exit.gif"
			Catch ex As Exception
				
			End Try
			' Called after the glyphs and outside the inner Try, so it still runs when a glyph
			' path could not be set.
			tlbMain.NTSSetToolTip()
			
			' In-memory lookup for the grid's document-type column: "cod" holds the one-letter
			' code and "val" the text; tm_tipork below is bound with "val" as display and "cod" as
			' value, so both column names must stay as they are.
			Dim FTipiDoc As DataTable = New DataTable
			FTipiDoc.Columns.Add("cod", GetType(String))
			FTipiDoc.Columns.Add("val", GetType(String))
			FTipiDoc.Rows.Add(New Object() {"A", "Fattura Imm. emessa"})
			FTipiDoc.Rows.Add(New Object() {"B", "DDT emesso"})
			FTipiDoc.Rows.Add(New Object() {"C", "Corrispettivo emesso"})
			FTipiDoc.Rows.Add(New Object() {"E", "Nota di Addeb. emessa"})
			FTipiDoc.Rows.Add(New Object() {"F", "Ric.Fiscale Emessa"})
			FTipiDoc.Rows.Add(New Object() {"I", "Riemissione Ric.Fiscali"})
			FTipiDoc.Rows.Add(New Object() {"J", "Nota Accr. ricevuta"})
			FTipiDoc.Rows.Add(New Object() {"L", "Fattura Imm. ricevuta"})
			FTipiDoc.Rows.Add(New Object() {"M", "DDT ricevuto"})
			FTipiDoc.Rows.Add(New Object() {"N", "Nota Accr. emessa"})
			FTipiDoc.Rows.Add(New Object() {"S", "Fatt.Ric.Fisc. Emessa"})
			FTipiDoc.Rows.Add(New Object() {"T", "Carico da produzione"})
			FTipiDoc.Rows.Add(New Object() {"U", "Scarico a produzione"})
			FTipiDoc.Rows.Add(New Object() {"W", "Nota di prelievo"})
			FTipiDoc.Rows.Add(New Object() {"Z", "Bolla di mov. interna"})
			
			' Marks the added rows as unchanged, so the table carries no pending additions when it
			' is handed to the combo column.
			FTipiDoc.AcceptChanges()
			
			' The two combo boxes receive only a label, while the editors below also receive
			' oMenu.
			cbTm_acuradi.NTSSetParam(oApp.Tr(Me, 128230023230663757, "Tipo trasporto"))
			
			
			cbTipoDoc.NTSSetParam(oApp.Tr(Me, 128230023230819930, "Tipo documento"))
			
			' Same format, width 20 and range 0 to 99999999 as tm_cambio, so a rate accepted in
			' the header is also accepted in the grid column.
			edTm_cambio.NTSSetParam(oMenu, oApp.Tr(Me, 128230023230976103, "Cambio"), l_formatnum, 20, 0, 99999999)

			' Lookup editors take a numeric argument in place of a format, and related fields
			' repeat the same number: 301 for both currency fields, 215 for both payment fields,
			' 200 for every warehouse field, 69 for every agent field, 87 for all three causale
			' fields. Keep such groups aligned when changing one.
			edTm_valuta.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023231132276, "Codice valuta"), 301)
			
			' The three discount editors share oApp.FormatSconti, width 6 and the range -100 to
			' 100, so negative discounts down to -100 are accepted as well as positive ones.
			edTm_scont2.NTSSetParam(oMenu, oApp.Tr(Me, 128230023231288449, "Sconto 2"), oApp.FormatSconti, 6, -100, 100)
			
			edTm_scont1.NTSSetParam(oMenu, oApp.Tr(Me, 128230023231444622, "Sconto 1"), oApp.FormatSconti, 6, -100, 100)
			
			edTm_scopag.NTSSetParam(oMenu, oApp.Tr(Me, 128230023231600795, "Sconto pagamento"), oApp.FormatSconti, 6, -100, 100)
			
			edTm_codpaga.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023231756968, "Pagamento"), 215)
			edTm_listino.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023231913141, "Numero listino"), 193)
			edTm_commeca.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232069314, "Commessa"), 10)
			' Sub commessa and Famiglia pass an extra False that the other lookups omit;
			' edTm_porto and edTm_codport pass True in the same position.
			edTm_subcommeca.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232225487, "Sub commessa"), 11, False)
			edTm_codcfam.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232381660, "Famiglia"), 99, False)
			edTm_codcena.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232537833, "Centro di CA"), 97)
			edTm_codbanc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023232694006, "Codice Ns. Banca"), 62)
			edTm_banc2.NTSSetParam(oMenu, oApp.Tr(Me, 128230023232850179, "Descrizione Filiale"), 50)
			edTm_banc1.NTSSetParam(oMenu, oApp.Tr(Me, 128230023233006352, "Descrizione Banca"), 50)
			edTm_cab.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233162525, "Codice CAB"), 49)
			edTm_abi.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233318698, "Codice ABI"), 48)

			edTm_vettor.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233474871, "Codice vettore/spedizioniere"), 304)

			edTm_magimp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233631044, "Magazzino Impegni"), 200)
			
			
			edTm_magaz2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023233787217, "Magazzino 2"), 200)
			
			
			
			
			' Every check box in this method gets the pair "S" then "N" in that order; keep the
			' same order when adding one.
			ckTm_flevas.NTSSetParam(oMenu, oApp.Tr(Me, 128230023234411909, "Flag Evaso"), "S", "N")
			ckTm_flbolli.NTSSetParam(oMenu, oApp.Tr(Me, 128230023234880428, "Flag Addebito spese per bolli"), "S", "N")
			ckTm_flspinc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023235036601, "Flag Addebito spese di incasso"), "S", "N")
			ckTm_scorpo.NTSSetParam(oMenu, oApp.Tr(Me, 128230023235192774, "Flag Scorporo"), "S", "N")
			edTm_riferim.NTSSetParam(oMenu, oApp.Tr(Me, 128230023235348947, "Riferimenti"), 50, True)
			edTm_codese.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023235661293, "Esenzione IVA"), 110)
			
			edTm_magaz.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023235817466, "Magazzino"), 200)
			
			edtm_codagen.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023235973639, "Agente"), 69)
			
			edTm_tipobf.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023236129812, "Tipo bolla/fattura"), 283)
			
			' Year editors here use format "0", width 4 and 0 to 2099, so 0 is accepted; only
			' edAnnoDoc raises the lower bound to 1900.
			edTm_annotco.NTSSetParam(oMenu, oApp.Tr(Me, 128230023237066850, "Anno taglie e colori"), "0", 4, 0, 2099)
			edTm_codstag.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023237223023, "Stagione taglie e colori"), 263)

			
			
			edtm_codagen2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023237379196, "Agente 2"), 69)
			' Amount editors share width 13 and the Decimal bounds -9999999999 to 99999999999, the
			' lower with ten nines and the upper with eleven. Fields labelled "in valuta" use
			' oApp.FormatImpVal, while their plain counterparts, and the provvigioni, Incassato 2
			' and Resto fields, use oApp.FormatImporti.
			edTm_totprov2.NTSSetParam(oMenu, oApp.Tr(Me, 128230023237535369, "Totale provvigioni agente 2"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			
			edTm_totprov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023237691542, "Totale provvigioni"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_impprov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023237847715, "Imponibile provvigioni"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_datpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238003888, "Data partita"), True)
			' Uses "#,##0", so 1234 shows as 1,234, while the document number and the grid number
			' columns use "0" and show 1234.
			edTm_numpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238160061, "Numero partita"), "#,##0", 9, 0, 999999999)
			' SerieMaxLen bounds every series field in this method, header and grid alike, so one
			' change resizes them together; the trailing flag is False here and for edSerieDoc,
			' True for edTm_alfpro, tm_serie and tm_alfpar.
			edTm_alfpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238316234, "Serie partita"), SerieMaxLen, False)
			edTm_annpar.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238472407, "Anno partita"), "0", 4, 0, 2099)

			' Weights, like edTotQuant, get only oApp.FormatQta, with no width or bounds;
			' edTm_totcoll likewise gets only "#,##0".
			edTm_pesonetto.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238628580, "Peso netto"), oApp.FormatQta)
			
			edTm_peso.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238784753, "Peso lordo"), oApp.FormatQta)
			
			edTm_totcoll.NTSSetParam(oMenu, oApp.Tr(Me, 128230023238940926, "Totale colli"), "#,##0")
			edTm_porto.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239097099, "Porto"), 225, True)
			edTm_vettor2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239253272, "Vettore 2"), 304)
			edTm_coddest2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239409445, "Destinazione diversa 2"), 8)
			edTm_codaspe.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239565618, "Codice aspetto esteriore dei beni"), 59)
			edTm_aspetto.NTSSetParam(oMenu, oApp.Tr(Me, 128230023239721791, "Aspetto esteriore dei beni"), 30)
			edTm_caustra.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023239877964, "Causale del trasporto"), 87)
			edTotalev.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240034137, "Totale in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTotale.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240190310, "Totale"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edResiduov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240346483, "Residuo in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edResiduo.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240502656, "Residuo"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_abbuonov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240658829, "Abbuono in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTm_abbuono.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240815002, "Abbuono"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_pagatov.NTSSetParam(oMenu, oApp.Tr(Me, 128230023240971175, "Incassato in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTm_pagato.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241127348, "Incassato"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			
			edTm_pagato2.NTSSetParam(oMenu, oApp.Tr(Me, 129587623425439453, "Incassato 2"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_resto.NTSSetParam(oMenu, oApp.Tr(Me, 129587626623144531, "Resto"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_totomagv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241283521, "Omaggi in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTm_totomag.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241439694, "Omaggi"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_totdocv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241595867, "Totale documento in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			
			edTm_totdoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241752040, "Totale documento"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTotIvav.NTSSetParam(oMenu, oApp.Tr(Me, 128230023241908213, "Totale IVA in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTotIva.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242064386, "Totale IVA"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTotImponibv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242220559, "Totale imponibile in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			
			edTotImponib.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242376732, "Totale imponibile"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTotSpesev.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242532905, "Totale spese di trasporto in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTotSpese.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242689078, "Totale spese di trasporto"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_totmercev.NTSSetParam(oMenu, oApp.Tr(Me, 128230023242845251, "Totale netto in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			
			edTm_totmerce.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243001424, "Totale netto"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_bolliv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243157597, "Bolli in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTm_bolli.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243313770, "Bolli"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_speincv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243469943, "Spese di incasso in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			
			edTm_speinc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243626116, "Spese di incasso"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_speimbv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243782289, "Spese di imballo in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTm_speimb.NTSSetParam(oMenu, oApp.Tr(Me, 128230023243938462, "Spese di imballo"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			edTm_speaccv.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244094635, "Spese di trasporto in valuta"), oApp.FormatImpVal, 13, -9999999999D, 99999999999D)
			edTm_speacc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244250808, "Spese di trasporto"), oApp.FormatImporti, 13, -9999999999D, 99999999999D)
			' Length 0 is passed for the notes editor, unlike the 30 and 50 given to the other
			' free-text editors.
			edTm_note.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244406981, "Note"), 0)
			edTm_coddest.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023244563154, "Destinazione diversa"), 8)
			
			edTm_conto.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023244719327, "Codice cliente/fornitore"), 3)
			' Both the control's own nMaxLen and the underlying Properties.MaxLength are set to 11
			' after the setup call, so these values are the ones in force once setup returns.
			edTm_conto.nMaxLen = 11
			edTm_conto.Properties.MaxLength = 11
			
			
			
			' The only year editor with a lower bound of 1900; every other year field in this
			' method accepts 0.
			edAnnoDoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023244875500, "Anno documento"), "0", 4, 1900, 2099)
			edSerieDoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245031673, "Serie documento"), SerieMaxLen, False)
			edNumDoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245187846, "Numero documento"), "0", 9, 0, 999999999)
			
			' Document date and first-payment date pass False, while the partita date, the prima
			' nota date and the grid date columns pass True.
			edTm_datdoc.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245344019, "Data documento"), False)
			
			edTm_datapag.NTSSetParam(oMenu, oApp.Tr(Me, 128230023245500192, "Data decorrenza primo pagamento"), False)
			
		
			edTm_controp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128230023245812538, "Codice contropartita"), 127)
			edTm_contfatt.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128517034673828000, "Conto fatturazione"), 4)
			

			ckTm_autpag.NTSSetParam(oMenu, oApp.Tr(Me, 128653592254843750, "Aut. pag."), "S", "N")
			edTm_causcap.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592256875000, "Causale scarico a produzione"), 87)
			edTm_causale.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592257343750, "Causale di magazzino"), 87)
			ckTm_flprov.NTSSetParam(oMenu, oApp.Tr(Me, 128653592268906250, "Provvigioni estratte"), "S", "N")
			ckTm_flscdb.NTSSetParam(oMenu, oApp.Tr(Me, 128653592274375000, "Sblocca castelletti"), "S", "N")
			' Protocol, IVA register and prima nota numbers get only format "0", with no width or
			' bounds.
			edTm_numprot.NTSSetParam(oMenu, oApp.Tr(Me, 128653592281718750, "Numero protocollo"), "0")
			edTm_alfpro.NTSSetParam(oMenu, oApp.Tr(Me, 129945200901945543, "Serie protocollo"), SerieMaxLen, True)
			edTm_nregiva.NTSSetParam(oMenu, oApp.Tr(Me, 128653592281875000, "Numereo registro IVA"), "0")
			edTm_datregef.NTSSetParam(oMenu, oApp.Tr(Me, 128653592282343750, "Data registrazione in prima nota"), True)
			edTm_numregef.NTSSetParam(oMenu, oApp.Tr(Me, 128653592282500000, "Numero registrazione in prima nota"), "0")
			ckTm_flcont.NTSSetParam(oMenu, oApp.Tr(Me, 128653592282656250, "Documento contabilizzato"), "S", "N")
			edTm_codrsta.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592284062500, "Codice regime statistico"), 247)
			edTm_codport.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592284687500, "Codice modalità di trasporto"), 205, True)
			edTm_codntra.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128653592285000000, "Natura transazione"), 211)
			
			ckTm_vistato.NTSSetParam(oMenu, oApp.Tr(Me, 128715001915468750, "Vistato"), "S", "N")
			
			edTm_codpaga2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 129587613781757812, "Pagamento 2"), 215)
			
			edTm_dianno.NTSSetParam(oMenu, oApp.Tr(Me, 129457950913252579, "Anno dichiarazione"), "0", 4, 0, 2099)
			edTm_dinumero.NTSSetParam(oMenu, oApp.Tr(Me, 129457950913252580, "Numero dichiarazione"), "0", 9, 0, 999999999)
			
			
			
			' Set after both editors are configured; only these two number fields get
			' NTSForzaVisZoom in this method.
			edTm_dinumero.NTSForzaVisZoom = True
			edNumDoc.NTSForzaVisZoom = True
			
			'Variazione Ddt
			grvDDT.Enabled = False
			' The grid is disabled before its columns are configured, and the three NTSAllow flags
			' further down also turn off delete, insert and update, so the linked DDT rows can be
			' viewed but not changed here.
			grvDDT.NTSSetParam(oMenu, oApp.Tr(Me, 128723557193750000, "DDT collegati"))

			' Binds the combo column to FTipiDoc built above, showing "val" and storing "cod"; the
			' table must already be filled when this call runs.
			tm_tipork.NTSSetParamCMB(oMenu, oApp.Tr(Me, 128723560560937500, "Tipo doc"), FTipiDoc, "val", "cod")
			
			' Grid columns use the typed setters NUM, STR, DATA and CMB, repeating the format,
			' width and bounds of the matching header editors so values read the same in both
			' places.
			tm_anno.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560561093750, "Anno doc"), "0", 4, 0, 2099)
			tm_serie.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128723560561250000, "Serie doc"), SerieMaxLen, True)
			tm_numdoc.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560561406250, "Numero doc"), "0", 9, 0, 999999999)
			tm_datdoc.NTSSetParamDATA(oMenu, oApp.Tr(Me, 128723560561562500, "Data doc"), True)

			' Unlike edTm_totdoc, the grid total gets width 15 and no bounds.
			tm_totdoc.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560561718750, "Totale doc"), oApp.FormatImporti, 15)
			tm_valuta.NTSSetParamNUMTabe(oMenu, oApp.Tr(Me, 128723560561875000, "Valuta"), 301)
			tm_cambio.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560562031250, "Cambio"), l_formatnum, 20, 0, 99999999)
			tm_annpar.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560562187500, "Anno Par"), "0", 4, 0, 2099)
			tm_alfpar.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128723560562343750, "Serie par"), SerieMaxLen, True)
			tm_numpar.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128723560562500000, "Numero par"), "0", 9, 0, 999999999)
			tm_datpar.NTSSetParamDATA(oMenu, oApp.Tr(Me, 128723560562656250, "Data par"), True)
			
			' Destination and agent columns use 8 and 69, the same numbers as edTm_coddest and
			' edtm_codagen in the header.
			tm_coddest.NTSSetParamNUMTabe(oMenu, oApp.Tr(Me, 128723560562812500, "Destinaz. 1"), 8)
			tm_codagen.NTSSetParamNUMTabe(oMenu, oApp.Tr(Me, 128723560562968750, "Agente"), 69)

			edTotQuant.NTSSetParam(oMenu, oApp.Tr(Me, 129606327435107422, "Totale quantità"), oApp.FormatQta)
			
			grvDDT.NTSAllowDelete = False
			grvDDT.NTSAllowInsert = False
			grvDDT.NTSAllowUpdate = False
			'Fine Variazione ddt
			
			Me.NTSScriptExec("InitControls", Me, Nothing)
			
			
			' The script hook just above runs before the cursor is restored, so the wait cursor
			' stays visible while it executes.
			Me.Cursor = Cursors.Default
		Catch ex As Exception
			' The cursor is reset first so it does not stay as WaitCursor while the error is
			' reported.
			Me.Cursor = Cursors.Default
			' Passes the exception with oApp.InfoError and oApp.ErrorLogFile to GestError; the
			' controls after the failing call keep whatever settings they had, since the remaining
			' statements do not run.
			Dim l_descerr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
		
		
		' Reached on success and after a handled failure, closing the bracket opened with False at
		' the start.
		Me.InitControlsBeginEndInit(Me, True)
	End Sub
	
End Class
