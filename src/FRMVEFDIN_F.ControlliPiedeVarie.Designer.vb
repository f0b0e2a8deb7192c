Partial Class FRMVEFDIN_F
    Inherits SytaVan.FRM__CHIL
    
    Public WithEvents edTm_aspetto As SytaVan.NTSTextBoxStr
    
    Public WithEvents edTm_pesonetto As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbPesoNettoLordo As SytaVan.NTSLabel
    
    Public WithEvents edTm_peso As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_totcoll As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTm_totcoll As SytaVan.NTSLabel
    
    Public WithEvents lbXx_porto As SytaVan.NTSLabel
    
    Public WithEvents edTm_porto As SytaVan.NTSTextBoxStr
    
    Public WithEvents lbTm_porto As SytaVan.NTSLabel
    
    Public WithEvents cbTm_acuradi As SytaVan.NTSComboBox
    
    Public WithEvents lbXx_vettor2 As SytaVan.NTSLabel
    
    Public WithEvents edTm_vettor2 As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTm_vettor2 As SytaVan.NTSLabel
    
    Public WithEvents lbXx_coddest2 As SytaVan.NTSLabel
    
    Public WithEvents edTm_coddest2 As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTm_coddest2 As SytaVan.NTSLabel
    
    Public WithEvents edTm_codaspe As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTm_codaspe As SytaVan.NTSLabel
    
    Public WithEvents lbXx_caustra As SytaVan.NTSLabel
    
    Public WithEvents edTm_caustra As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTm_caustra As SytaVan.NTSLabel
    
    Public WithEvents fmSpese As SytaVan.NTSGroupBox
    
    Public WithEvents ckTm_flscdb As SytaVan.NTSCheckBox
    
    Public WithEvents lbRiga2 As SytaVan.NTSLabel
    
    Public WithEvents lbRiga1 As SytaVan.NTSLabel
    
    Public WithEvents edTotalev As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTotale As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTotale As SytaVan.NTSLabel
    
    Public WithEvents edResiduo As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbRimanenza As SytaVan.NTSLabel
    
    Public WithEvents edResiduov As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_abbuono As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbAbbuono As SytaVan.NTSLabel
    
    Public WithEvents edTm_pagato As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbIncassato As SytaVan.NTSLabel
    
    Public WithEvents edTm_abbuonov As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_totomag As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbOmaggi As SytaVan.NTSLabel
    
    Public WithEvents lbValuta As SytaVan.NTSLabel
    
    Public WithEvents edTm_speaccv As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_totdoc As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_pagatov As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbDocumento As SytaVan.NTSLabel
    
    Public WithEvents edTm_speimbv As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTotIva As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_speincv As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbImposta As SytaVan.NTSLabel
    
    Public WithEvents edTm_bolliv As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTotImponib As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_totomagv As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbImponibile As SytaVan.NTSLabel
    
    Public WithEvents edTm_totmercev As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTotSpese As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTotSpesev As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbSpese As SytaVan.NTSLabel
    
    Public WithEvents edTotImponibv As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_totmerce As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_totdocv As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbNetto As SytaVan.NTSLabel
    
    Public WithEvents edTotIvav As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_bolli As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbBolli As SytaVan.NTSLabel
    
    Public WithEvents edTm_speinc As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbIncasso As SytaVan.NTSLabel
    
    Public WithEvents edTm_speimb As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbImballo As SytaVan.NTSLabel
    
    Public WithEvents lbEur As SytaVan.NTSLabel
    
    Public WithEvents edTm_speacc As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTrasporto As SytaVan.NTSLabel
    
    Public WithEvents TabPage2 As SytaVan.NTSTabPage
    
    Public WithEvents pnVarie As SytaVan.NTSPanel
    
    Public WithEvents fmContabilizzato As SytaVan.NTSGroupBox
    
    Public WithEvents lbTm_nregiva As SytaVan.NTSLabel
    
    Public WithEvents edTm_numprot As SytaVan.NTSTextBoxNum
    
    Public WithEvents edTm_nregiva As SytaVan.NTSTextBoxNum
    
    Public WithEvents lbTm_datregef As SytaVan.NTSLabel
    
    Public WithEvents lbTm_numregef As SytaVan.NTSLabel
    
    Public WithEvents edTm_datregef As SytaVan.NTSTextBoxData
    
    Public WithEvents edTm_numregef As SytaVan.NTSTextBoxNum
    
    Public WithEvents ckTm_flcont As SytaVan.NTSCheckBox
    
    Public WithEvents pnPage4Bottom As SytaVan.NTSPanel
    
    Public WithEvents fmIntrastat As SytaVan.NTSGroupBox
    
End Class
