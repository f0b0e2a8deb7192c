Imports SytaVan.CLN__STD
Imports SytaVan.CLNVEFDIN

Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

#Region "Designer generated code"

    Public Overridable Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMVEFDIN_F))
        Me.pnTestataTop = New NTSPanel()
        Me.pnTestataClforn = New NTSPanel()
        Me.lbTm_datdoc = New NTSLabel()
        Me.lbXx_coddest = New NTSLabel()
        Me.edTm_datdoc = New NTSTextBoxData()
        Me.lbTm_coddest = New NTSLabel()
        Me.lbXx_conto = New NTSLabel()
        Me.edTm_coddest = New NTSTextBoxNum()
        Me.lbTm_conto = New NTSLabel()
        Me.edTm_conto = New NTSTextBoxNum()
        Me.fmDocumento = New NTSGroupBox()
        Me.edAnnoDoc = New NTSTextBoxNum()
        Me.cbTipoDoc = New NTSComboBox()
        Me.edSerieDoc = New NTSTextBoxStr()
        Me.edNumDoc = New NTSTextBoxNum()
        Me.NtsBarManager1 = New NTSBarManager()
        Me.tlbMain = New NTSBar()
        Me.tlbNuovo = New NTSBarButtonItem()
        Me.tlbApri = New NTSBarButtonItem()
        Me.tlbSalva = New NTSBarButtonItem()
        Me.tlbRipristina = New NTSBarButtonItem()
        Me.tlbCancella = New NTSBarButtonItem()
        Me.tlbZoom = New NTSBarButtonItem()
        Me.tlbStrumenti = New NTSBarSubItem()
        Me.tlbFlussoDoc = New NTSBarButtonItem()
        Me.tlbImpostaStampante = New NTSBarButtonItem()
        Me.tlbStampa = New NTSBarButtonItem()
        Me.tlbStampaVideo = New NTSBarButtonItem()
        Me.tlbStampaPdf = New NTSBarButtonItem()
        Me.tlbGuida = New NTSBarButtonItem()
        Me.tlbEsci = New NTSBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.TabPage4 = New NTSTabPage()
        Me.pnNote = New NTSPanel()
        Me.edTm_note = New NTSMemoBox()
        Me.TabPage2 = New NTSTabPage()
        Me.pnVarie = New NTSPanel()
        Me.pnPage4Fill = New NTSPanel()
        Me.pnPage4Bottom = New NTSPanel()
        Me.fmContabilizzato = New NTSGroupBox()
        Me.edTm_nregiva = New NTSTextBoxNum()
        Me.edTm_alfpro = New NTSTextBoxStr()
        Me.lbTm_nregiva = New NTSLabel()
        Me.edTm_numprot = New NTSTextBoxNum()
        Me.lbTm_datregef = New NTSLabel()
        Me.lbTm_numregef = New NTSLabel()
        Me.edTm_datregef = New NTSTextBoxData()
        Me.edTm_numregef = New NTSTextBoxNum()
        Me.ckTm_flcont = New NTSCheckBox()
        Me.fmIntrastat = New NTSGroupBox()
        Me.edTm_codport = New NTSTextBoxStr()
        Me.lbXx_codrsta = New NTSLabel()
        Me.edTm_codrsta = New NTSTextBoxNum()
        Me.lbTm_codrsta = New NTSLabel()
        Me.lbXx_codport = New NTSLabel()
        Me.lbTm_codport = New NTSLabel()
        Me.lbXx_codntra = New NTSLabel()
        Me.edTm_codntra = New NTSTextBoxNum()
        Me.lbTm_codntra = New NTSLabel()
        Me.pnDDT = New NTSPanel()
        Me.cmdDDTDel = New NTSButton()
        Me.cmdDDTMod = New NTSButton()
        Me.cmdDDTAdd = New NTSButton()
        Me.pnGrid = New NTSPanel()
        Me.grDDT = New NTSGrid()
        Me.grvDDT = New NTSGridView()
        Me.tm_tipork = New NTSGridColumn()
        Me.tm_anno = New NTSGridColumn()
        Me.tm_serie = New NTSGridColumn()
        Me.tm_numdoc = New NTSGridColumn()
        Me.tm_datdoc = New NTSGridColumn()
        Me.tm_totdoc = New NTSGridColumn()
        Me.tm_valuta = New NTSGridColumn()
        Me.tm_cambio = New NTSGridColumn()
        Me.tm_annpar = New NTSGridColumn()
        Me.tm_alfpar = New NTSGridColumn()
        Me.tm_numpar = New NTSGridColumn()
        Me.tm_datpar = New NTSGridColumn()
        Me.tm_coddest = New NTSGridColumn()
        Me.tm_codagen = New NTSGridColumn()
        Me.tm_riferim = New NTSGridColumn()
        Me.TabPage3 = New NTSTabPage()
        Me.pnCmd = New NTSPanel()
        Me.cmdCastelletti = New NTSButton()
        Me.cmdModifScad = New NTSButton()
        Me.fmProvvigioni = New NTSGroupBox()
        Me.ckTm_flprov = New NTSCheckBox()
        Me.edTm_totprov = New NTSTextBoxNum()
        Me.lbTm_totprov = New NTSLabel()
        Me.edTm_impprov = New NTSTextBoxNum()
        Me.lbTm_impprov = New NTSLabel()
        Me.fmPartita = New NTSGroupBox()
        Me.lbTm_datpar = New NTSLabel()
        Me.edTm_datpar = New NTSTextBoxData()
        Me.edTm_numpar = New NTSTextBoxNum()
        Me.lbTm_numpar = New NTSLabel()
        Me.edTm_alfpar = New NTSTextBoxStr()
        Me.lbTm_annpar = New NTSLabel()
        Me.edTm_annpar = New NTSTextBoxNum()
        Me.fmTrasporto = New NTSGroupBox()
        Me.edTotQuant = New NTSTextBoxNum()
        Me.lbTm_acuradi = New NTSLabel()
        Me.edTm_aspetto = New NTSTextBoxStr()
        Me.edTm_pesonetto = New NTSTextBoxNum()
        Me.lbPesoNettoLordo = New NTSLabel()
        Me.edTm_peso = New NTSTextBoxNum()
        Me.edTm_totcoll = New NTSTextBoxNum()
        Me.lbTm_totcoll = New NTSLabel()
        Me.lbXx_porto = New NTSLabel()
        Me.edTm_porto = New NTSTextBoxStr()
        Me.lbTm_porto = New NTSLabel()
        Me.cbTm_acuradi = New NTSComboBox()
        Me.lbXx_vettor2 = New NTSLabel()
        Me.edTm_vettor2 = New NTSTextBoxNum()
        Me.lbTm_vettor2 = New NTSLabel()
        Me.lbXx_coddest2 = New NTSLabel()
        Me.edTm_coddest2 = New NTSTextBoxNum()
        Me.lbTm_coddest2 = New NTSLabel()
        Me.edTm_codaspe = New NTSTextBoxNum()
        Me.lbTm_codaspe = New NTSLabel()
        Me.lbXx_caustra = New NTSLabel()
        Me.edTm_caustra = New NTSTextBoxNum()
        Me.lbTm_caustra = New NTSLabel()
        Me.fmSpese = New NTSGroupBox()
        Me.lbResto = New NTSLabel()
        Me.edTm_resto = New NTSTextBoxNum()
        Me.edTm_pagato2 = New NTSTextBoxNum()
        Me.lbIncassato2 = New NTSLabel()
        Me.ckTm_flscdb = New NTSCheckBox()
        Me.lbRiga2 = New NTSLabel()
        Me.lbRiga1 = New NTSLabel()
        Me.edTotalev = New NTSTextBoxNum()
        Me.edTotale = New NTSTextBoxNum()
        Me.lbTotale = New NTSLabel()
        Me.edResiduo = New NTSTextBoxNum()
        Me.lbRimanenza = New NTSLabel()
        Me.edResiduov = New NTSTextBoxNum()
        Me.edTm_abbuono = New NTSTextBoxNum()
        Me.lbAbbuono = New NTSLabel()
        Me.edTm_pagato = New NTSTextBoxNum()
        Me.lbIncassato = New NTSLabel()
        Me.edTm_abbuonov = New NTSTextBoxNum()
        Me.edTm_totomag = New NTSTextBoxNum()
        Me.lbOmaggi = New NTSLabel()
        Me.lbValuta = New NTSLabel()
        Me.edTm_speaccv = New NTSTextBoxNum()
        Me.edTm_totdoc = New NTSTextBoxNum()
        Me.edTm_pagatov = New NTSTextBoxNum()
        Me.lbDocumento = New NTSLabel()
        Me.edTm_speimbv = New NTSTextBoxNum()
        Me.edTotIva = New NTSTextBoxNum()
        Me.edTm_speincv = New NTSTextBoxNum()
        Me.lbImposta = New NTSLabel()
        Me.edTm_bolliv = New NTSTextBoxNum()
        Me.edTotImponib = New NTSTextBoxNum()
        Me.edTm_totomagv = New NTSTextBoxNum()
        Me.lbImponibile = New NTSLabel()
        Me.edTm_totmercev = New NTSTextBoxNum()
        Me.edTotSpese = New NTSTextBoxNum()
        Me.edTotSpesev = New NTSTextBoxNum()
        Me.lbSpese = New NTSLabel()
        Me.edTotImponibv = New NTSTextBoxNum()
        Me.edTm_totmerce = New NTSTextBoxNum()
        Me.edTm_totdocv = New NTSTextBoxNum()
        Me.lbNetto = New NTSLabel()
        Me.edTotIvav = New NTSTextBoxNum()
        Me.edTm_bolli = New NTSTextBoxNum()
        Me.lbBolli = New NTSLabel()
        Me.edTm_speinc = New NTSTextBoxNum()
        Me.lbIncasso = New NTSLabel()
        Me.edTm_speimb = New NTSTextBoxNum()
        Me.lbImballo = New NTSLabel()
        Me.lbEur = New NTSLabel()
        Me.edTm_speacc = New NTSTextBoxNum()
        Me.lbTrasporto = New NTSLabel()
        Me.TabPage1 = New NTSTabPage()
        Me.pnTestataDx = New NTSPanel()
        Me.lbXx_codpaga2 = New NTSLabel()
        Me.edTm_codpaga2 = New NTSTextBoxNum()
        Me.lbTm_codpaga2 = New NTSLabel()
        Me.lbXx_vettor = New NTSLabel()
        Me.edTm_cambio = New NTSTextBoxNum()
        Me.edTm_vettor = New NTSTextBoxNum()
        Me.lbXx_valuta = New NTSLabel()
        Me.edTm_valuta = New NTSTextBoxNum()
        Me.lbTm_valuta = New NTSLabel()
        Me.lbXx_codpaga = New NTSLabel()
        Me.edTm_scont2 = New NTSTextBoxNum()
        Me.edTm_scont1 = New NTSTextBoxNum()
        Me.edTm_datapag = New NTSTextBoxData()
        Me.edTm_scopag = New NTSTextBoxNum()
        Me.edTm_codpaga = New NTSTextBoxNum()
        Me.lbTm_vettor = New NTSLabel()
        Me.edTm_listino = New NTSTextBoxNum()
        Me.fmCa = New NTSGroupBox()
        Me.edTm_subcommeca = New NTSTextBoxStr()
        Me.lbTm_subcommeca = New NTSLabel()
        Me.lbXx_commeca = New NTSLabel()
        Me.lbXx_codcena = New NTSLabel()
        Me.edTm_codcena = New NTSTextBoxNum()
        Me.edTm_commeca = New NTSTextBoxNum()
        Me.lbTm_codcena = New NTSLabel()
        Me.lbTm_commeca = New NTSLabel()
        Me.lbScontiTesta = New NTSLabel()
        Me.fmBanca = New NTSGroupBox()
        Me.ckTm_autpag = New NTSCheckBox()
        Me.lbXx_codbanc = New NTSLabel()
        Me.edTm_codbanc = New NTSTextBoxNum()
        Me.lbTm_codbanc = New NTSLabel()
        Me.edTm_banc2 = New NTSTextBoxStr()
        Me.edTm_banc1 = New NTSTextBoxStr()
        Me.edTm_cab = New NTSTextBoxNum()
        Me.edTm_abi = New NTSTextBoxNum()
        Me.lbTm_cab = New NTSLabel()
        Me.lbTm_abi = New NTSLabel()
        Me.lbTm_datapag = New NTSLabel()
        Me.lbTm_scopag = New NTSLabel()
        Me.lbTm_codpaga = New NTSLabel()
        Me.lbTm_listino = New NTSLabel()
        Me.pnTestataSx = New NTSPanel()
        Me.lbXx_causcap = New NTSLabel()
        Me.edTm_causcap = New NTSTextBoxNum()
        Me.lbTm_causcap = New NTSLabel()
        Me.lbXx_causale = New NTSLabel()
        Me.edTm_causale = New NTSTextBoxNum()
        Me.lbTm_causale = New NTSLabel()
        Me.lbXx_contfatt = New NTSLabel()
        Me.edTm_contfatt = New NTSTextBoxNum()
        Me.lbTm_contfatt = New NTSLabel()
        Me.lbXx_controp = New NTSLabel()
        Me.lbTm_controp = New NTSLabel()
        Me.edTm_controp = New NTSTextBoxNum()
        Me.lbXx_magimp = New NTSLabel()
        Me.lbXx_magaz2 = New NTSLabel()
        Me.edTm_magimp = New NTSTextBoxNum()
        Me.edTm_magaz2 = New NTSTextBoxNum()
        Me.lbTm_magimp = New NTSLabel()
        Me.lbTm_magaz2 = New NTSLabel()
        Me.fmStato = New NTSGroupBox()
        Me.ckTm_vistato = New NTSCheckBox()
        Me.ckTm_flevas = New NTSCheckBox()
        Me.ckTm_flbolli = New NTSCheckBox()
        Me.ckTm_flspinc = New NTSCheckBox()
        Me.ckTm_scorpo = New NTSCheckBox()
        Me.edTm_riferim = New NTSTextBoxStr()
        Me.lbXx_codese = New NTSLabel()
        Me.lbXx_magaz = New NTSLabel()
        Me.edTm_codese = New NTSTextBoxNum()
        Me.edTm_magaz = New NTSTextBoxNum()
        Me.lbXx_codagen = New NTSLabel()
        Me.lbXx_tipobf = New NTSLabel()
        Me.edtm_codagen = New NTSTextBoxNum()
        Me.edTm_tipobf = New NTSTextBoxNum()
        Me.lbTm_riferim = New NTSLabel()
        Me.lbTm_codese = New NTSLabel()
        Me.lbTm_magaz = New NTSLabel()
        Me.lbtm_codagen = New NTSLabel()
        Me.lbTm_tipobf = New NTSLabel()
        Me.tsFdin = New NTSTabControl()
        CType(Me.pnTestataTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnTestataTop.SuspendLayout()
        CType(Me.pnTestataClforn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnTestataClforn.SuspendLayout()
        CType(Me.edTm_datdoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_coddest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_conto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmDocumento.SuspendLayout()
        CType(Me.edAnnoDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edSerieDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNumDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.pnNote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnNote.SuspendLayout()
        CType(Me.edTm_note.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.pnVarie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnVarie.SuspendLayout()
        CType(Me.pnPage4Fill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPage4Fill.SuspendLayout()
        CType(Me.pnPage4Bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPage4Bottom.SuspendLayout()
        CType(Me.fmContabilizzato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmContabilizzato.SuspendLayout()
        CType(Me.edTm_nregiva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_alfpro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_numprot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datregef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_numregef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTm_flcont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmIntrastat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmIntrastat.SuspendLayout()
        CType(Me.edTm_codport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codntra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnDDT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnDDT.SuspendLayout()
        CType(Me.pnGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnGrid.SuspendLayout()
        CType(Me.grDDT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDDT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.pnCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCmd.SuspendLayout()
        CType(Me.fmProvvigioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmProvvigioni.SuspendLayout()
        CType(Me.ckTm_flprov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totprov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impprov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPartita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPartita.SuspendLayout()
        CType(Me.edTm_datpar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_numpar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_alfpar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_annpar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmTrasporto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmTrasporto.SuspendLayout()
        CType(Me.edTotQuant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_aspetto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_pesonetto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_peso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totcoll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_porto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_acuradi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_vettor2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_coddest2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codaspe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_caustra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmSpese, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmSpese.SuspendLayout()
        CType(Me.edTm_resto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_pagato2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTm_flscdb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotalev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edResiduo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edResiduov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_abbuono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_pagato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_abbuonov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totomag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_speaccv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totdoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_pagatov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_speimbv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotIva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_speincv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_bolliv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotImponib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totomagv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totmercev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotSpese.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotSpesev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotImponibv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totmerce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totdocv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTotIvav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_bolli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_speinc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_speimb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_speacc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.pnTestataDx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnTestataDx.SuspendLayout()
        CType(Me.edTm_codpaga2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_cambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_vettor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_valuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_scont2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_scont1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datapag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_scopag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codpaga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_listino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmCa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmCa.SuspendLayout()
        CType(Me.edTm_subcommeca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codcena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_commeca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmBanca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmBanca.SuspendLayout()
        CType(Me.ckTm_autpag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codbanc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_banc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_banc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_cab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_abi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnTestataSx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnTestataSx.SuspendLayout()
        CType(Me.edTm_causcap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_causale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_contfatt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_controp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_magimp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_magaz2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmStato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmStato.SuspendLayout()
        CType(Me.ckTm_vistato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTm_flevas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTm_flbolli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTm_flspinc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTm_scorpo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_riferim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codese.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_magaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtm_codagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_tipobf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsFdin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsFdin.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.Color.Red
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
        '
        'pnTestataTop
        '
        Me.pnTestataTop.AllowDrop = True
        Me.pnTestataTop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnTestataTop.Appearance.Options.UseBackColor = True
        Me.pnTestataTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnTestataTop.Controls.Add(Me.pnTestataClforn)
        Me.pnTestataTop.Controls.Add(Me.fmDocumento)
        Me.pnTestataTop.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnTestataTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnTestataTop.Location = New System.Drawing.Point(0, 30)
        Me.pnTestataTop.Name = "pnTestataTop"
        Me.pnTestataTop.NTSActiveTrasparency = True
        Me.pnTestataTop.Size = New System.Drawing.Size(747, 86)
        Me.pnTestataTop.TabIndex = 41
        '
        'pnTestataClforn
        '
        Me.pnTestataClforn.AllowDrop = True
        Me.pnTestataClforn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnTestataClforn.Appearance.Options.UseBackColor = True
        Me.pnTestataClforn.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnTestataClforn.Controls.Add(Me.lbTm_datdoc)
        Me.pnTestataClforn.Controls.Add(Me.lbXx_coddest)
        Me.pnTestataClforn.Controls.Add(Me.edTm_datdoc)
        Me.pnTestataClforn.Controls.Add(Me.lbTm_coddest)
        Me.pnTestataClforn.Controls.Add(Me.lbXx_conto)
        Me.pnTestataClforn.Controls.Add(Me.edTm_coddest)
        Me.pnTestataClforn.Controls.Add(Me.lbTm_conto)
        Me.pnTestataClforn.Controls.Add(Me.edTm_conto)
        Me.pnTestataClforn.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnTestataClforn.Location = New System.Drawing.Point(221, 1)
        Me.pnTestataClforn.Name = "pnTestataClforn"
        Me.pnTestataClforn.NTSActiveTrasparency = True
        Me.pnTestataClforn.Size = New System.Drawing.Size(526, 85)
        Me.pnTestataClforn.TabIndex = 48
        '
        'lbTm_datdoc
        '
        Me.lbTm_datdoc.AutoSize = True
        Me.lbTm_datdoc.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_datdoc.Location = New System.Drawing.Point(7, 10)
        Me.lbTm_datdoc.Name = "lbTm_datdoc"
        Me.lbTm_datdoc.NTSDbField = ""
        Me.lbTm_datdoc.Size = New System.Drawing.Size(30, 13)
        Me.lbTm_datdoc.TabIndex = 5
        Me.lbTm_datdoc.Text = "Data"
        Me.lbTm_datdoc.Tooltip = ""
        Me.lbTm_datdoc.UseMnemonic = False
        '
        'lbXx_coddest
        '
        Me.lbXx_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_coddest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_coddest.Location = New System.Drawing.Point(151, 59)
        Me.lbXx_coddest.Name = "lbXx_coddest"
        Me.lbXx_coddest.NTSDbField = ""
        Me.lbXx_coddest.Size = New System.Drawing.Size(316, 22)
        Me.lbXx_coddest.TabIndex = 47
        Me.lbXx_coddest.Tooltip = ""
        Me.lbXx_coddest.UseMnemonic = False
        '
        'edTm_datdoc
        '
        Me.edTm_datdoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datdoc.EditValue = "01/01/2008"
        Me.edTm_datdoc.Location = New System.Drawing.Point(60, 7)
        Me.edTm_datdoc.Name = "edTm_datdoc"
        Me.edTm_datdoc.NTSDbField = ""
        Me.edTm_datdoc.NTSForzaVisZoom = False
        Me.edTm_datdoc.NTSOldValue = ""
        Me.edTm_datdoc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_datdoc.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_datdoc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_datdoc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_datdoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datdoc.Properties.MaxLength = 65536
        Me.edTm_datdoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datdoc.Size = New System.Drawing.Size(90, 20)
        Me.edTm_datdoc.TabIndex = 6
        '
        'lbTm_coddest
        '
        Me.lbTm_coddest.AutoSize = True
        Me.lbTm_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_coddest.Location = New System.Drawing.Point(7, 62)
        Me.lbTm_coddest.Name = "lbTm_coddest"
        Me.lbTm_coddest.NTSDbField = ""
        Me.lbTm_coddest.Size = New System.Drawing.Size(52, 13)
        Me.lbTm_coddest.TabIndex = 46
        Me.lbTm_coddest.Text = "Destinaz."
        Me.lbTm_coddest.Tooltip = ""
        Me.lbTm_coddest.UseMnemonic = False
        '
        'lbXx_conto
        '
        Me.lbXx_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conto.Location = New System.Drawing.Point(151, 7)
        Me.lbXx_conto.Name = "lbXx_conto"
        Me.lbXx_conto.NTSDbField = ""
        Me.lbXx_conto.Size = New System.Drawing.Size(371, 46)
        Me.lbXx_conto.TabIndex = 7
        Me.lbXx_conto.Tooltip = ""
        Me.lbXx_conto.UseMnemonic = False
        '
        'edTm_coddest
        '
        Me.edTm_coddest.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_coddest.EditValue = "0"
        Me.edTm_coddest.Location = New System.Drawing.Point(96, 59)
        Me.edTm_coddest.Name = "edTm_coddest"
        Me.edTm_coddest.NTSDbField = ""
        Me.edTm_coddest.NTSFormat = "0"
        Me.edTm_coddest.NTSForzaVisZoom = False
        Me.edTm_coddest.NTSOldValue = ""
        Me.edTm_coddest.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_coddest.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_coddest.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_coddest.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_coddest.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_coddest.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_coddest.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_coddest.Properties.MaxLength = 65536
        Me.edTm_coddest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_coddest.Size = New System.Drawing.Size(54, 20)
        Me.edTm_coddest.TabIndex = 45
        '
        'lbTm_conto
        '
        Me.lbTm_conto.AutoSize = True
        Me.lbTm_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_conto.Location = New System.Drawing.Point(7, 36)
        Me.lbTm_conto.Name = "lbTm_conto"
        Me.lbTm_conto.NTSDbField = ""
        Me.lbTm_conto.Size = New System.Drawing.Size(52, 13)
        Me.lbTm_conto.TabIndex = 43
        Me.lbTm_conto.Text = "Cli./Forn."
        Me.lbTm_conto.Tooltip = ""
        Me.lbTm_conto.UseMnemonic = False
        '
        'edTm_conto
        '
        Me.edTm_conto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_conto.EditValue = "0"
        Me.edTm_conto.Location = New System.Drawing.Point(60, 33)
        Me.edTm_conto.Name = "edTm_conto"
        Me.edTm_conto.NTSDbField = ""
        Me.edTm_conto.NTSFormat = "0"
        Me.edTm_conto.NTSForzaVisZoom = False
        Me.edTm_conto.NTSOldValue = ""
        Me.edTm_conto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_conto.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_conto.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_conto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_conto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_conto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_conto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_conto.Properties.MaxLength = 65536
        Me.edTm_conto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_conto.Size = New System.Drawing.Size(90, 20)
        Me.edTm_conto.TabIndex = 44
        '
        'fmDocumento
        '
        Me.fmDocumento.AllowDrop = True
        Me.fmDocumento.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmDocumento.Appearance.Options.UseBackColor = True
        Me.fmDocumento.Controls.Add(Me.edAnnoDoc)
        Me.fmDocumento.Controls.Add(Me.cbTipoDoc)
        Me.fmDocumento.Controls.Add(Me.edSerieDoc)
        Me.fmDocumento.Controls.Add(Me.edNumDoc)
        Me.fmDocumento.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmDocumento.Location = New System.Drawing.Point(3, 3)
        Me.fmDocumento.Name = "fmDocumento"
        Me.fmDocumento.Size = New System.Drawing.Size(211, 79)
        Me.fmDocumento.TabIndex = 42
        Me.fmDocumento.Text = "Documento / anno / serie / numero"
        '
        'edAnnoDoc
        '
        Me.edAnnoDoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edAnnoDoc.EditValue = "2008"
        Me.edAnnoDoc.Location = New System.Drawing.Point(7, 53)
        Me.edAnnoDoc.Name = "edAnnoDoc"
        Me.edAnnoDoc.NTSDbField = ""
        Me.edAnnoDoc.NTSFormat = "0"
        Me.edAnnoDoc.NTSForzaVisZoom = False
        Me.edAnnoDoc.NTSOldValue = "2008"
        Me.edAnnoDoc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edAnnoDoc.Properties.Appearance.Options.UseBackColor = True
        Me.edAnnoDoc.Properties.Appearance.Options.UseTextOptions = True
        Me.edAnnoDoc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edAnnoDoc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edAnnoDoc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edAnnoDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edAnnoDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edAnnoDoc.Size = New System.Drawing.Size(54, 20)
        Me.edAnnoDoc.TabIndex = 42
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTipoDoc.DataSource = Nothing
        Me.cbTipoDoc.DisplayMember = ""
        Me.cbTipoDoc.Location = New System.Drawing.Point(7, 22)
        Me.cbTipoDoc.Name = "cbTipoDoc"
        Me.cbTipoDoc.NTSDbField = ""
        Me.cbTipoDoc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbTipoDoc.Properties.Appearance.Options.UseBackColor = True
        Me.cbTipoDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoDoc.Properties.DropDownRows = 30
        Me.cbTipoDoc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTipoDoc.SelectedValue = ""
        Me.cbTipoDoc.Size = New System.Drawing.Size(191, 20)
        Me.cbTipoDoc.TabIndex = 0
        Me.cbTipoDoc.ValueMember = ""
        '
        'edSerieDoc
        '
        Me.edSerieDoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edSerieDoc.EditValue = " "
        Me.edSerieDoc.Location = New System.Drawing.Point(67, 53)
        Me.edSerieDoc.Name = "edSerieDoc"
        Me.edSerieDoc.NTSDbField = ""
        Me.edSerieDoc.NTSForzaVisZoom = False
        Me.edSerieDoc.NTSOldValue = " "
        Me.edSerieDoc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edSerieDoc.Properties.Appearance.Options.UseBackColor = True
        Me.edSerieDoc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edSerieDoc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edSerieDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edSerieDoc.Properties.MaxLength = 65536
        Me.edSerieDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edSerieDoc.Size = New System.Drawing.Size(45, 20)
        Me.edSerieDoc.TabIndex = 2
        '
        'edNumDoc
        '
        Me.edNumDoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNumDoc.EditValue = "0"
        Me.edNumDoc.Location = New System.Drawing.Point(118, 53)
        Me.edNumDoc.Name = "edNumDoc"
        Me.edNumDoc.NTSDbField = ""
        Me.edNumDoc.NTSFormat = "0"
        Me.edNumDoc.NTSForzaVisZoom = False
        Me.edNumDoc.NTSOldValue = ""
        Me.edNumDoc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edNumDoc.Properties.Appearance.Options.UseBackColor = True
        Me.edNumDoc.Properties.Appearance.Options.UseTextOptions = True
        Me.edNumDoc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edNumDoc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNumDoc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNumDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNumDoc.Properties.MaxLength = 65536
        Me.edNumDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNumDoc.Size = New System.Drawing.Size(80, 20)
        Me.edNumDoc.TabIndex = 4
        '
        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbApri, Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbZoom, Me.tlbStampa, Me.tlbStampaVideo, Me.tlbStampaPdf, Me.tlbGuida, Me.tlbEsci, Me.tlbStrumenti, Me.tlbImpostaStampante, Me.tlbFlussoDoc})
        Me.NtsBarManager1.MaxItemId = 89
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApri), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampa, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaVideo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbNuovo
        '
        Me.tlbNuovo.Caption = "Nuovo"
        Me.tlbNuovo.Glyph = CType(resources.GetObject("tlbNuovo.Glyph"), System.Drawing.Image)
        Me.tlbNuovo.Id = 0
        Me.tlbNuovo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.tlbNuovo.Name = "tlbNuovo"
        Me.tlbNuovo.Visible = True
        '
        'tlbApri
        '
        Me.tlbApri.Caption = "Apri"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()

    End Sub

#End Region

End Class
