Partial Class FRMVEFDIN
    Inherits SytaVan.FRM__CHIL

    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnTestataTop = New SytaVan.NTSPanel()
        Me.pnTestataClforn = New SytaVan.NTSPanel()
        Me.lbTm_datdoc = New SytaVan.NTSLabel()
        Me.lbXx_coddest = New SytaVan.NTSLabel()
        Me.edTm_datdoc = New SytaVan.NTSTextBoxData()
        Me.lbTm_coddest = New SytaVan.NTSLabel()
        Me.lbXx_conto = New SytaVan.NTSLabel()
        Me.edTm_coddest = New SytaVan.NTSTextBoxNum()
        Me.lbTm_conto = New SytaVan.NTSLabel()
        Me.edTm_conto = New SytaVan.NTSTextBoxNum()
        Me.fmDocumento = New SytaVan.NTSGroupBox()
        Me.edAnnoDoc = New SytaVan.NTSTextBoxNum()
        Me.cbTipoDoc = New SytaVan.NTSComboBox()
        Me.edSerieDoc = New SytaVan.NTSTextBoxStr()
        Me.edNumDoc = New SytaVan.NTSTextBoxNum()
        Me.NtsBarManager1 = New SytaVan.NTSBarManager()
        Me.tlbMain = New SytaVan.NTSBar()
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem()
        Me.tlbApri = New SytaVan.NTSBarButtonItem()
        Me.tlbSalva = New SytaVan.NTSBarButtonItem()
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem()
        Me.tlbCancella = New SytaVan.NTSBarButtonItem()
        Me.tlbZoom = New SytaVan.NTSBarButtonItem()
        Me.tlbStrumenti = New SytaVan.NTSBarSubItem()
        Me.tlbZoomBanche = New SytaVan.NTSBarMenuItem()
        Me.tlbImportaPVR = New SytaVan.NTSBarMenuItem()
        Me.tlbFlussoDoc = New SytaVan.NTSBarButtonItem()
        Me.tlbEmail = New SytaVan.NTSBarButtonItem()
        Me.tlbImpostaStampante = New SytaVan.NTSBarButtonItem()
        Me.tlbOggettiAssociati = New SytaVan.NTSBarButtonItem()
        Me.tlbStampa = New SytaVan.NTSBarButtonItem()
        Me.tlbStampaVideo = New SytaVan.NTSBarButtonItem()
        Me.tlbStampaPdf = New SytaVan.NTSBarButtonItem()
        Me.tlbGuida = New SytaVan.NTSBarButtonItem()
        Me.tlbEsci = New SytaVan.NTSBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.TabPage4 = New SytaVan.NTSTabPage()
        Me.pnNote = New SytaVan.NTSPanel()
        Me.edTm_note = New SytaVan.NTSMemoBox()
        Me.TabPage2 = New SytaVan.NTSTabPage()
        Me.pnVarie = New SytaVan.NTSPanel()
        Me.pnPage4Fill = New SytaVan.NTSPanel()
        Me.pnPage4Bottom = New SytaVan.NTSPanel()
        Me.fmContabilizzato = New SytaVan.NTSGroupBox()
        Me.edTm_nregiva = New SytaVan.NTSTextBoxNum()
        Me.edTm_alfpro = New SytaVan.NTSTextBoxStr()
        Me.lbTm_nregiva = New SytaVan.NTSLabel()
        Me.edTm_numprot = New SytaVan.NTSTextBoxNum()
        Me.lbTm_datregef = New SytaVan.NTSLabel()
        Me.lbTm_numregef = New SytaVan.NTSLabel()
        Me.edTm_datregef = New SytaVan.NTSTextBoxData()
        Me.edTm_numregef = New SytaVan.NTSTextBoxNum()
        Me.ckTm_flcont = New SytaVan.NTSCheckBox()
        Me.fmIntrastat = New SytaVan.NTSGroupBox()
        Me.edTm_codport = New SytaVan.NTSTextBoxStr()
        Me.lbXx_codrsta = New SytaVan.NTSLabel()
        Me.edTm_codrsta = New SytaVan.NTSTextBoxNum()
        Me.lbTm_codrsta = New SytaVan.NTSLabel()
        Me.lbXx_codport = New SytaVan.NTSLabel()
        Me.lbTm_codport = New SytaVan.NTSLabel()
        Me.lbXx_codntra = New SytaVan.NTSLabel()
        Me.edTm_codntra = New SytaVan.NTSTextBoxNum()
        Me.lbTm_codntra = New SytaVan.NTSLabel()
        Me.pnDDT = New SytaVan.NTSPanel()
        Me.cmdDDTDel = New SytaVan.NTSButton()
        Me.cmdDDTMod = New SytaVan.NTSButton()
        Me.cmdDDTAdd = New SytaVan.NTSButton()
        Me.pnGrid = New SytaVan.NTSPanel()
        Me.grDDT = New SytaVan.NTSGrid()
        Me.grvDDT = New SytaVan.NTSGridView()
        Me.tm_tipork = New SytaVan.NTSGridColumn()
        Me.tm_anno = New SytaVan.NTSGridColumn()
        Me.tm_serie = New SytaVan.NTSGridColumn()
        Me.tm_numdoc = New SytaVan.NTSGridColumn()
        Me.tm_datdoc = New SytaVan.NTSGridColumn()
        Me.tm_totdoc = New SytaVan.NTSGridColumn()
        Me.tm_valuta = New SytaVan.NTSGridColumn()
        Me.tm_cambio = New SytaVan.NTSGridColumn()
        Me.tm_annpar = New SytaVan.NTSGridColumn()
        Me.tm_alfpar = New SytaVan.NTSGridColumn()
        Me.tm_numpar = New SytaVan.NTSGridColumn()
        Me.tm_datpar = New SytaVan.NTSGridColumn()
        Me.tm_coddest = New SytaVan.NTSGridColumn()
        Me.tm_codagen = New SytaVan.NTSGridColumn()
        Me.tm_riferim = New SytaVan.NTSGridColumn()
        Me.TabPage3 = New SytaVan.NTSTabPage()
        Me.pnCmd = New SytaVan.NTSPanel()
        Me.cmdCastelletti = New SytaVan.NTSButton()
        Me.cmdModifScad = New SytaVan.NTSButton()
        Me.fmTco = New SytaVan.NTSGroupBox()
        Me.lbXx_codstag = New SytaVan.NTSLabel()
        Me.lbXx_codcfam = New SytaVan.NTSLabel()
        Me.edTm_codcfam = New SytaVan.NTSTextBoxStr()
        Me.lbTm_codcfam = New SytaVan.NTSLabel()
        Me.lbTm_codstag = New SytaVan.NTSLabel()
        Me.edTm_annotco = New SytaVan.NTSTextBoxNum()
        Me.edTm_codstag = New SytaVan.NTSTextBoxNum()
        Me.lbTm_annotco = New SytaVan.NTSLabel()
        Me.fmProvvigioni = New SytaVan.NTSGroupBox()
        Me.ckTm_flprov = New SytaVan.NTSCheckBox()
        Me.lbXx_codagen2 = New SytaVan.NTSLabel()
        Me.edtm_codagen2 = New SytaVan.NTSTextBoxNum()
        Me.lbtm_codagen2 = New SytaVan.NTSLabel()
        Me.edTm_totprov2 = New SytaVan.NTSTextBoxNum()
        Me.edTm_totprov = New SytaVan.NTSTextBoxNum()
        Me.lbTm_totprov = New SytaVan.NTSLabel()
        Me.edTm_impprov = New SytaVan.NTSTextBoxNum()
        Me.lbTm_impprov = New SytaVan.NTSLabel()
        Me.fmPartita = New SytaVan.NTSGroupBox()
        Me.lbTm_datpar = New SytaVan.NTSLabel()
        Me.edTm_datpar = New SytaVan.NTSTextBoxData()
        Me.edTm_numpar = New SytaVan.NTSTextBoxNum()
        Me.lbTm_numpar = New SytaVan.NTSLabel()
        Me.edTm_alfpar = New SytaVan.NTSTextBoxStr()
        Me.lbTm_annpar = New SytaVan.NTSLabel()
        Me.edTm_annpar = New SytaVan.NTSTextBoxNum()
        Me.fmTrasporto = New SytaVan.NTSGroupBox()
        Me.edTotQuant = New SytaVan.NTSTextBoxNum()
        Me.lbTm_acuradi = New SytaVan.NTSLabel()
        Me.edTm_aspetto = New SytaVan.NTSTextBoxStr()
        Me.edTm_pesonetto = New SytaVan.NTSTextBoxNum()
        Me.lbPesoNettoLordo = New SytaVan.NTSLabel()
        Me.edTm_peso = New SytaVan.NTSTextBoxNum()
        Me.edTm_totcoll = New SytaVan.NTSTextBoxNum()
        Me.lbTm_totcoll = New SytaVan.NTSLabel()
        Me.lbXx_porto = New SytaVan.NTSLabel()
        Me.edTm_porto = New SytaVan.NTSTextBoxStr()
        Me.lbTm_porto = New SytaVan.NTSLabel()
        Me.cbTm_acuradi = New SytaVan.NTSComboBox()
        Me.lbXx_vettor2 = New SytaVan.NTSLabel()
        Me.edTm_vettor2 = New SytaVan.NTSTextBoxNum()
        Me.lbTm_vettor2 = New SytaVan.NTSLabel()
        Me.lbXx_coddest2 = New SytaVan.NTSLabel()
        Me.edTm_coddest2 = New SytaVan.NTSTextBoxNum()
        Me.lbTm_coddest2 = New SytaVan.NTSLabel()
        Me.edTm_codaspe = New SytaVan.NTSTextBoxNum()
        Me.lbTm_codaspe = New SytaVan.NTSLabel()
        Me.lbXx_caustra = New SytaVan.NTSLabel()
        Me.edTm_caustra = New SytaVan.NTSTextBoxNum()
        Me.lbTm_caustra = New SytaVan.NTSLabel()
        Me.fmSpese = New SytaVan.NTSGroupBox()
        Me.lbResto = New SytaVan.NTSLabel()
        Me.edTm_resto = New SytaVan.NTSTextBoxNum()
        Me.edTm_pagato2 = New SytaVan.NTSTextBoxNum()
        Me.lbIncassato2 = New SytaVan.NTSLabel()
        Me.ckTm_flscdb = New SytaVan.NTSCheckBox()
        Me.lbRiga2 = New SytaVan.NTSLabel()
        Me.lbRiga1 = New SytaVan.NTSLabel()
        Me.edTotalev = New SytaVan.NTSTextBoxNum()
        Me.edTotale = New SytaVan.NTSTextBoxNum()
        Me.lbTotale = New SytaVan.NTSLabel()
        Me.edResiduo = New SytaVan.NTSTextBoxNum()
        Me.lbRimanenza = New SytaVan.NTSLabel()
        Me.edResiduov = New SytaVan.NTSTextBoxNum()
        Me.edTm_abbuono = New SytaVan.NTSTextBoxNum()
        Me.lbAbbuono = New SytaVan.NTSLabel()
        Me.edTm_pagato = New SytaVan.NTSTextBoxNum()
        Me.lbIncassato = New SytaVan.NTSLabel()
        Me.edTm_abbuonov = New SytaVan.NTSTextBoxNum()
        Me.edTm_totomag = New SytaVan.NTSTextBoxNum()
        Me.lbOmaggi = New SytaVan.NTSLabel()
        Me.lbValuta = New SytaVan.NTSLabel()
        Me.edTm_speaccv = New SytaVan.NTSTextBoxNum()
        Me.edTm_totdoc = New SytaVan.NTSTextBoxNum()
        Me.edTm_pagatov = New SytaVan.NTSTextBoxNum()
        Me.lbDocumento = New SytaVan.NTSLabel()
        Me.edTm_speimbv = New SytaVan.NTSTextBoxNum()
        Me.edTotIva = New SytaVan.NTSTextBoxNum()
        Me.edTm_speincv = New SytaVan.NTSTextBoxNum()
        Me.lbImposta = New SytaVan.NTSLabel()
        Me.edTm_bolliv = New SytaVan.NTSTextBoxNum()
        Me.edTotImponib = New SytaVan.NTSTextBoxNum()
        Me.edTm_totomagv = New SytaVan.NTSTextBoxNum()
        Me.lbImponibile = New SytaVan.NTSLabel()
        Me.edTm_totmercev = New SytaVan.NTSTextBoxNum()
        Me.edTotSpese = New SytaVan.NTSTextBoxNum()
        Me.edTotSpesev = New SytaVan.NTSTextBoxNum()
        Me.lbSpese = New SytaVan.NTSLabel()
        Me.edTotImponibv = New SytaVan.NTSTextBoxNum()
        Me.edTm_totmerce = New SytaVan.NTSTextBoxNum()
        Me.edTm_totdocv = New SytaVan.NTSTextBoxNum()
        Me.lbNetto = New SytaVan.NTSLabel()
        Me.edTotIvav = New SytaVan.NTSTextBoxNum()
        Me.edTm_bolli = New SytaVan.NTSTextBoxNum()
        Me.lbBolli = New SytaVan.NTSLabel()
        Me.edTm_speinc = New SytaVan.NTSTextBoxNum()
        Me.lbIncasso = New SytaVan.NTSLabel()
        Me.edTm_speimb = New SytaVan.NTSTextBoxNum()
        Me.lbImballo = New SytaVan.NTSLabel()
        Me.lbEur = New SytaVan.NTSLabel()
        Me.edTm_speacc = New SytaVan.NTSTextBoxNum()
        Me.lbTrasporto = New SytaVan.NTSLabel()
        Me.TabPage1 = New SytaVan.NTSTabPage()
        Me.pnTestataDx = New SytaVan.NTSPanel()
        Me.lbXx_codpaga2 = New SytaVan.NTSLabel()
        Me.edTm_codpaga2 = New SytaVan.NTSTextBoxNum()
        Me.lbTm_codpaga2 = New SytaVan.NTSLabel()
        Me.lbXx_vettor = New SytaVan.NTSLabel()
        Me.edTm_cambio = New SytaVan.NTSTextBoxNum()
        Me.edTm_vettor = New SytaVan.NTSTextBoxNum()
        Me.lbXx_valuta = New SytaVan.NTSLabel()
        Me.edTm_valuta = New SytaVan.NTSTextBoxNum()
        Me.lbTm_valuta = New SytaVan.NTSLabel()
        Me.lbXx_codpaga = New SytaVan.NTSLabel()
        Me.edTm_scont2 = New SytaVan.NTSTextBoxNum()
        Me.edTm_scont1 = New SytaVan.NTSTextBoxNum()
        Me.edTm_datapag = New SytaVan.NTSTextBoxData()
        Me.edTm_scopag = New SytaVan.NTSTextBoxNum()
        Me.edTm_codpaga = New SytaVan.NTSTextBoxNum()
        Me.lbTm_vettor = New SytaVan.NTSLabel()
        Me.edTm_listino = New SytaVan.NTSTextBoxNum()
        Me.fmCa = New SytaVan.NTSGroupBox()
        Me.edTm_subcommeca = New SytaVan.NTSTextBoxStr()
        Me.lbTm_subcommeca = New SytaVan.NTSLabel()
        Me.lbXx_commeca = New SytaVan.NTSLabel()
        Me.lbXx_codcena = New SytaVan.NTSLabel()
        Me.edTm_codcena = New SytaVan.NTSTextBoxNum()
        Me.edTm_commeca = New SytaVan.NTSTextBoxNum()
        Me.lbTm_codcena = New SytaVan.NTSLabel()
        Me.lbTm_commeca = New SytaVan.NTSLabel()
        Me.lbScontiTesta = New SytaVan.NTSLabel()
        Me.fmBanca = New SytaVan.NTSGroupBox()
        Me.ckTm_autpag = New SytaVan.NTSCheckBox()
        Me.lbXx_codbanc = New SytaVan.NTSLabel()
        Me.edTm_codbanc = New SytaVan.NTSTextBoxNum()
        Me.lbTm_codbanc = New SytaVan.NTSLabel()
        Me.edTm_banc2 = New SytaVan.NTSTextBoxStr()
        Me.edTm_banc1 = New SytaVan.NTSTextBoxStr()
        Me.edTm_cab = New SytaVan.NTSTextBoxNum()
        Me.edTm_abi = New SytaVan.NTSTextBoxNum()
        Me.lbTm_cab = New SytaVan.NTSLabel()
        Me.lbTm_abi = New SytaVan.NTSLabel()
        Me.lbTm_datapag = New SytaVan.NTSLabel()
        Me.lbTm_scopag = New SytaVan.NTSLabel()
        Me.lbTm_codpaga = New SytaVan.NTSLabel()
        Me.lbTm_listino = New SytaVan.NTSLabel()
        Me.pnTestataSx = New SytaVan.NTSPanel()
        Me.lbXx_causcap = New SytaVan.NTSLabel()
        Me.edTm_causcap = New SytaVan.NTSTextBoxNum()
        Me.lbTm_causcap = New SytaVan.NTSLabel()
        Me.lbXx_causale = New SytaVan.NTSLabel()
        Me.edTm_causale = New SytaVan.NTSTextBoxNum()
        Me.lbTm_causale = New SytaVan.NTSLabel()
        Me.lbXx_contfatt = New SytaVan.NTSLabel()
        Me.edTm_contfatt = New SytaVan.NTSTextBoxNum()
        Me.lbTm_contfatt = New SytaVan.NTSLabel()
        Me.lbXx_controp = New SytaVan.NTSLabel()
        Me.lbTm_controp = New SytaVan.NTSLabel()
        Me.edTm_controp = New SytaVan.NTSTextBoxNum()
        Me.lbXx_magimp = New SytaVan.NTSLabel()
        Me.lbXx_magaz2 = New SytaVan.NTSLabel()
        Me.edTm_magimp = New SytaVan.NTSTextBoxNum()
        Me.edTm_magaz2 = New SytaVan.NTSTextBoxNum()
        Me.lbTm_magimp = New SytaVan.NTSLabel()
        Me.lbTm_magaz2 = New SytaVan.NTSLabel()
        Me.fmStato = New SytaVan.NTSGroupBox()
        Me.ckTm_vistato = New SytaVan.NTSCheckBox()
        Me.ckTm_flevas = New SytaVan.NTSCheckBox()
        Me.ckTm_flbolli = New SytaVan.NTSCheckBox()
        Me.ckTm_flspinc = New SytaVan.NTSCheckBox()
        Me.ckTm_scorpo = New SytaVan.NTSCheckBox()
        Me.edTm_riferim = New SytaVan.NTSTextBoxStr()
        Me.lbXx_codese = New SytaVan.NTSLabel()
        Me.lbXx_magaz = New SytaVan.NTSLabel()
        Me.edTm_codese = New SytaVan.NTSTextBoxNum()
        Me.edTm_magaz = New SytaVan.NTSTextBoxNum()
        Me.lbXx_codagen = New SytaVan.NTSLabel()
        Me.lbXx_tipobf = New SytaVan.NTSLabel()
        Me.edtm_codagen = New SytaVan.NTSTextBoxNum()
        Me.edTm_tipobf = New SytaVan.NTSTextBoxNum()
        Me.lbTm_riferim = New SytaVan.NTSLabel()
        Me.lbTm_codese = New SytaVan.NTSLabel()
        Me.lbTm_magaz = New SytaVan.NTSLabel()
        Me.lbtm_codagen = New SytaVan.NTSLabel()
        Me.lbTm_tipobf = New SytaVan.NTSLabel()
        Me.tsFdin = New SytaVan.NTSTabControl()
        Me.fmDichiarazioni = New SytaVan.NTSGroupBox()
        Me.lbTm_dinumero = New SytaVan.NTSLabel()
        Me.edTm_dianno = New SytaVan.NTSTextBoxNum()
        Me.edTm_dinumero = New SytaVan.NTSTextBoxNum()
        Me.lbTm_dianno = New SytaVan.NTSLabel()
        Me.NtsLabel5 = New SytaVan.NTSLabel()
        Me.NtsLabel6 = New SytaVan.NTSLabel()
        Me.NtsLabel7 = New SytaVan.NTSLabel()
        Me.NtsTextBoxNum1 = New SytaVan.NTSTextBoxNum()
        Me.NtsTextBoxNum2 = New SytaVan.NTSTextBoxNum()
        Me.NtsTextBoxNum3 = New SytaVan.NTSTextBoxNum()
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fmTco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmTco.SuspendLayout()
        CType(Me.edTm_codcfam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_annotco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_codstag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmProvvigioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmProvvigioni.SuspendLayout()
        CType(Me.ckTm_flprov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtm_codagen2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_totprov2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fmDichiarazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmDichiarazioni.SuspendLayout()
        CType(Me.edTm_dianno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_dinumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsTextBoxNum1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsTextBoxNum2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsTextBoxNum3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.edTm_datdoc.Properties.AutoHeight = False
        Me.edTm_datdoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datdoc.Properties.MaxLength = 65536
        Me.edTm_datdoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datdoc.Size = New System.Drawing.Size(90, 20)
        Me.edTm_datdoc.TabIndex = 6
        Me.edTm_datdoc.TextData = New Date(2008, 1, 1, 0, 0, 0, 0)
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
        Me.edTm_coddest.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.edTm_coddest.Properties.AutoHeight = False
        Me.edTm_coddest.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_coddest.Properties.MaxLength = 65536
        Me.edTm_coddest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_coddest.Size = New System.Drawing.Size(54, 20)
        Me.edTm_coddest.TabIndex = 45
        Me.edTm_coddest.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_coddest.TextInt = 0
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
        Me.edTm_conto.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.edTm_conto.Properties.AutoHeight = False
        Me.edTm_conto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_conto.Properties.MaxLength = 65536
        Me.edTm_conto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_conto.Size = New System.Drawing.Size(90, 20)
        Me.edTm_conto.TabIndex = 44
        Me.edTm_conto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_conto.TextInt = 0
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
        Me.edAnnoDoc.Properties.AutoHeight = False
        Me.edAnnoDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edAnnoDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edAnnoDoc.Size = New System.Drawing.Size(54, 20)
        Me.edAnnoDoc.TabIndex = 42
        Me.edAnnoDoc.TextDec = New Decimal(New Integer() {2008, 0, 0, 0})
        Me.edAnnoDoc.TextInt = 2008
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
        Me.cbTipoDoc.Properties.AutoHeight = False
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
        Me.edSerieDoc.Properties.AutoHeight = False
        Me.edSerieDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edSerieDoc.Properties.MaxLength = 65536
        Me.edSerieDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edSerieDoc.Size = New System.Drawing.Size(45, 20)
        Me.edSerieDoc.TabIndex = 2
        Me.edSerieDoc.TextStr = " "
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
        Me.edNumDoc.Properties.AutoHeight = False
        Me.edNumDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
