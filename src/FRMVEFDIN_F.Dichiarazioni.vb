Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

    ''' <summary>
    ''' MyBase.New runs before the module values are set. Both BindingSource objects start without a
    ''' data source; the Load handler gives them the TESTMAG and ELENCODDT tables once ApriDoc
    ''' succeeds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        ' Module values are fixed at construction; the supplementary and partner sets are all
        ' zero.
        Moduli_P = 36
        ModuliExt_P = 4096
        ModuliSup_P = 0
        ModuliSupExt_P = 0
        ModuliPtn_P = 0
        ModuliPtnExt_P = 0
        ' Bindcontrols binds every header control to dcFdin, so it must exist before Bindcontrols
        ' runs.
        dcFdin = New BindingSource
        ' dcFdinDDT holds the list of delivery notes linked to the invoice.
        dcFdinDDT = New BindingSource
        ' The form starts outside document loading.
        bInLoadDoc = False
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, only the base Dispose runs, so components are released only on
        ' an explicit dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' cbTipoDoc, edAnnoDoc, edSerieDoc and edNumDoc pick the document to open; a change of type,
    ''' year or series sets edNumDoc back to 0.
    ''' </summary>
    Public WithEvents pnTestataTop As SytaVan.NTSPanel
    Public WithEvents cbTipoDoc As SytaVan.NTSComboBox
    Public WithEvents lbXx_conto As SytaVan.NTSLabel
    Public WithEvents edTm_datdoc As SytaVan.NTSTextBoxData
    Public WithEvents lbTm_datdoc As SytaVan.NTSLabel
    Public WithEvents edNumDoc As SytaVan.NTSTextBoxNum
    Public WithEvents edSerieDoc As SytaVan.NTSTextBoxStr
    Public WithEvents fmDocumento As SytaVan.NTSGroupBox
    ''' <summary>
    ''' If edTm_conto reads 0 after validation, the document tabs are disabled. While it has focus,
    ''' autocompletion searches suppliers or customers according to the document type.
    ''' </summary>
    Public WithEvents edTm_conto As SytaVan.NTSTextBoxNum
    Public WithEvents lbTm_conto As SytaVan.NTSLabel
    Public WithEvents lbXx_coddest As SytaVan.NTSLabel
    Public WithEvents lbTm_coddest As SytaVan.NTSLabel
    Public WithEvents edTm_coddest As SytaVan.NTSTextBoxNum
    Public WithEvents edAnnoDoc As SytaVan.NTSTextBoxNum
    Public WithEvents pnTestataClforn As SytaVan.NTSPanel
    Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager

    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl

    ''' <summary>
    ''' If tlbSalva is enabled, closing saves the document; otherwise closing restores it. Passed
    ''' parameters act only when tlbNuovo or tlbApri is visible and enabled.
    ''' </summary>
    Public WithEvents tlbMain As SytaVan.NTSBar
    Public WithEvents tlbNuovo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbApri As SytaVan.NTSBarButtonItem
    Public WithEvents tlbSalva As SytaVan.NTSBarButtonItem
    Public WithEvents tlbCancella As SytaVan.NTSBarButtonItem
    Public WithEvents tlbRipristina As SytaVan.NTSBarButtonItem
    Public WithEvents tlbZoom As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampa As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampaVideo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampaPdf As SytaVan.NTSBarButtonItem
    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStrumenti As SytaVan.NTSBarSubItem
    Public WithEvents tlbImpostaStampante As SytaVan.NTSBarButtonItem
    Public WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    ''' <summary>
    ''' When tsFdin is visible, closing must save or restore first. Showing its page with index 2
    ''' computes the delivery-note quantity total.
    ''' </summary>
    Public WithEvents tsFdin As SytaVan.NTSTabControl
    Public WithEvents TabPage1 As SytaVan.NTSTabPage

    Public WithEvents pnTestataDx As SytaVan.NTSPanel
    Public WithEvents lbXx_vettor As SytaVan.NTSLabel
    Public WithEvents edTm_cambio As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_vettor As SytaVan.NTSTextBoxNum
    Public WithEvents lbXx_valuta As SytaVan.NTSLabel
    ''' <summary>
    ''' A nonzero edTm_valuta lets the currency amount fields be enabled when ckTm_flscdb is
    ''' checked.
    ''' </summary>
    Public WithEvents edTm_valuta As SytaVan.NTSTextBoxNum
    Public WithEvents lbTm_valuta As SytaVan.NTSLabel
    Public WithEvents lbXx_codpaga As SytaVan.NTSLabel
    Public WithEvents edTm_scont2 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_scont1 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_datapag As SytaVan.NTSTextBoxData
    Public WithEvents edTm_scopag As SytaVan.NTSTextBoxNum
    ''' <summary>
    ''' oCleFdin.bConsentiModifCodPagaSc decides at load whether edTm_codpaga and edTm_scopag are
    ''' enabled.
    ''' </summary>
    Public WithEvents edTm_codpaga As SytaVan.NTSTextBoxNum
    Public WithEvents lbTm_vettor As SytaVan.NTSLabel
    Public WithEvents edTm_listino As SytaVan.NTSTextBoxNum

    Public WithEvents fmCa As NTSGroupBox
    Public WithEvents edTm_subcommeca As NTSTextBoxStr
End Class
