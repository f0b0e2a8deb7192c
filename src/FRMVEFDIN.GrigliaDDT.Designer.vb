Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTab
Imports DevExpress.XtraTab.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports SytaVan.CLN__STD
Imports SytaVan.CLS__STD

Partial Public Class FRMVEFDIN
    Inherits SytaVan.FRM__CHIL

#Region " Codice generato dalla Progettazione Windows Form "

    'Il metodo InitializeComponent è richiesto dalla Progettazione Windows Form.
    'Non modificarlo nell'editor del codice.
    Private Sub InitializeComponentPart3()
        '
        'pnGrid
        '
        Me.pnGrid.AllowDrop = True
        Me.pnGrid.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnGrid.Appearance.Options.UseBackColor = True
        Me.pnGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnGrid.Controls.Add(Me.grDDT)
        Me.pnGrid.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnGrid.Location = New System.Drawing.Point(6, 0)
        Me.pnGrid.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnGrid.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnGrid.Name = "pnGrid"
        Me.pnGrid.NTSActiveTrasparency = True
        Me.pnGrid.Size = New System.Drawing.Size(598, 260)
        Me.pnGrid.TabIndex = 7
        Me.pnGrid.Text = "NtsPanel1"
        '
        'grDDT
        '
        Me.grDDT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grDDT.EmbeddedNavigator.Name = ""
        Me.grDDT.Location = New System.Drawing.Point(0, 0)
        Me.grDDT.MainView = Me.grvDDT
        Me.grDDT.Name = "grDDT"
        Me.grDDT.Size = New System.Drawing.Size(598, 260)
        Me.grDDT.TabIndex = 6
        Me.grDDT.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDDT})
        '
        'grvDDT
        '
        Me.grvDDT.ActiveFilterEnabled = False
        Me.grvDDT.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tm_tipork, Me.tm_anno, Me.tm_serie, Me.tm_numdoc, Me.tm_datdoc, Me.tm_totdoc, Me.tm_valuta, Me.tm_cambio, Me.tm_annpar, Me.tm_alfpar, Me.tm_numpar, Me.tm_datpar, Me.tm_coddest, Me.tm_codagen, Me.tm_riferim})
        Me.grvDDT.CustomizationFormBounds = New System.Drawing.Rectangle(592, 326, 208, 170)
        Me.grvDDT.Enabled = True
        Me.grvDDT.GridControl = Me.grDDT
        Me.grvDDT.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvDDT.MinRowHeight = 14
        Me.grvDDT.Name = "grvDDT"
        Me.grvDDT.NTSAllowDelete = True
        Me.grvDDT.NTSAllowInsert = True
        Me.grvDDT.NTSAllowUpdate = True
        Me.grvDDT.NTSMenuContext = Nothing
        Me.grvDDT.OptionsCustomization.AllowRowSizing = True
        Me.grvDDT.OptionsFilter.AllowFilterEditor = False
        Me.grvDDT.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvDDT.OptionsNavigation.UseTabKey = False
        Me.grvDDT.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvDDT.OptionsView.ColumnAutoWidth = False
        Me.grvDDT.OptionsView.EnableAppearanceEvenRow = True
        Me.grvDDT.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grvDDT.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grvDDT.OptionsView.ShowGroupPanel = False
        Me.grvDDT.RowHeight = 16
        '
        'tm_tipork
        '
        Me.tm_tipork.AppearanceCell.Options.UseBackColor = True
        Me.tm_tipork.AppearanceCell.Options.UseTextOptions = True
        Me.tm_tipork.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_tipork.Caption = "Tipo doc"
        Me.tm_tipork.Enabled = True
        Me.tm_tipork.FieldName = "tm_tipork"
        Me.tm_tipork.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_tipork.Name = "tm_tipork"
        Me.tm_tipork.NTSRepositoryComboBox = Nothing
        Me.tm_tipork.NTSRepositoryItemCheck = Nothing
        Me.tm_tipork.NTSRepositoryItemMemo = Nothing
        Me.tm_tipork.NTSRepositoryItemText = Nothing
        Me.tm_tipork.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_tipork.OptionsFilter.AllowFilter = False
        Me.tm_tipork.Visible = True
        Me.tm_tipork.VisibleIndex = 0
        Me.tm_tipork.Width = 70
        '
        'tm_anno
        '
        Me.tm_anno.AppearanceCell.Options.UseBackColor = True
        Me.tm_anno.AppearanceCell.Options.UseTextOptions = True
        Me.tm_anno.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_anno.Caption = "Anno doc"
        Me.tm_anno.Enabled = True
        Me.tm_anno.FieldName = "tm_anno"
        Me.tm_anno.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_anno.Name = "tm_anno"
        Me.tm_anno.NTSRepositoryComboBox = Nothing
        Me.tm_anno.NTSRepositoryItemCheck = Nothing
        Me.tm_anno.NTSRepositoryItemMemo = Nothing
        Me.tm_anno.NTSRepositoryItemText = Nothing
        Me.tm_anno.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_anno.OptionsFilter.AllowFilter = False
        Me.tm_anno.Visible = True
        Me.tm_anno.VisibleIndex = 1
        Me.tm_anno.Width = 70
        '
        'tm_serie
        '
        Me.tm_serie.AppearanceCell.Options.UseBackColor = True
        Me.tm_serie.AppearanceCell.Options.UseTextOptions = True
        Me.tm_serie.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_serie.Caption = "Serie doc"
        Me.tm_serie.Enabled = True
        Me.tm_serie.FieldName = "tm_serie"
        Me.tm_serie.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_serie.Name = "tm_serie"
        Me.tm_serie.NTSRepositoryComboBox = Nothing
        Me.tm_serie.NTSRepositoryItemCheck = Nothing
        Me.tm_serie.NTSRepositoryItemMemo = Nothing
        Me.tm_serie.NTSRepositoryItemText = Nothing
        Me.tm_serie.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_serie.OptionsFilter.AllowFilter = False
        Me.tm_serie.Visible = True
        Me.tm_serie.VisibleIndex = 2
        '
        'tm_numdoc
        '
        Me.tm_numdoc.AppearanceCell.Options.UseBackColor = True
        Me.tm_numdoc.AppearanceCell.Options.UseTextOptions = True
        Me.tm_numdoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_numdoc.Caption = "Numero doc"
        Me.tm_numdoc.Enabled = True
        Me.tm_numdoc.FieldName = "tm_numdoc"
        Me.tm_numdoc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_numdoc.Name = "tm_numdoc"
        Me.tm_numdoc.NTSRepositoryComboBox = Nothing
        Me.tm_numdoc.NTSRepositoryItemCheck = Nothing
        Me.tm_numdoc.NTSRepositoryItemMemo = Nothing
        Me.tm_numdoc.NTSRepositoryItemText = Nothing
        Me.tm_numdoc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_numdoc.OptionsFilter.AllowFilter = False
        Me.tm_numdoc.Visible = True
        Me.tm_numdoc.VisibleIndex = 3
        '
        'tm_datdoc
        '
        Me.tm_datdoc.AppearanceCell.Options.UseBackColor = True
        Me.tm_datdoc.AppearanceCell.Options.UseTextOptions = True
        Me.tm_datdoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_datdoc.Caption = "Data doc"
        Me.tm_datdoc.Enabled = True
        Me.tm_datdoc.FieldName = "tm_datdoc"
        Me.tm_datdoc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_datdoc.Name = "tm_datdoc"
        Me.tm_datdoc.NTSRepositoryComboBox = Nothing
        Me.tm_datdoc.NTSRepositoryItemCheck = Nothing
        Me.tm_datdoc.NTSRepositoryItemMemo = Nothing
        Me.tm_datdoc.NTSRepositoryItemText = Nothing
        Me.tm_datdoc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_datdoc.OptionsFilter.AllowFilter = False
        Me.tm_datdoc.Visible = True
        Me.tm_datdoc.VisibleIndex = 4
        '
        'tm_totdoc
        '
        Me.tm_totdoc.AppearanceCell.Options.UseBackColor = True
        Me.tm_totdoc.AppearanceCell.Options.UseTextOptions = True
        Me.tm_totdoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_totdoc.Caption = "Totale doc"
        Me.tm_totdoc.Enabled = True
        Me.tm_totdoc.FieldName = "tm_totdoc"
        Me.tm_totdoc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_totdoc.Name = "tm_totdoc"
        Me.tm_totdoc.NTSRepositoryComboBox = Nothing
        Me.tm_totdoc.NTSRepositoryItemCheck = Nothing
        Me.tm_totdoc.NTSRepositoryItemMemo = Nothing
        Me.tm_totdoc.NTSRepositoryItemText = Nothing
        Me.tm_totdoc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_totdoc.OptionsFilter.AllowFilter = False
        Me.tm_totdoc.Visible = True
        Me.tm_totdoc.VisibleIndex = 5
        '
        'tm_valuta
        '
        Me.tm_valuta.AppearanceCell.Options.UseBackColor = True
        Me.tm_valuta.AppearanceCell.Options.UseTextOptions = True
        Me.tm_valuta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_valuta.Caption = "Valuta"
        Me.tm_valuta.Enabled = True
        Me.tm_valuta.FieldName = "tm_valuta"
        Me.tm_valuta.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_valuta.Name = "tm_valuta"
        Me.tm_valuta.NTSRepositoryComboBox = Nothing
        Me.tm_valuta.NTSRepositoryItemCheck = Nothing
        Me.tm_valuta.NTSRepositoryItemMemo = Nothing
        Me.tm_valuta.NTSRepositoryItemText = Nothing
        Me.tm_valuta.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_valuta.OptionsFilter.AllowFilter = False
        Me.tm_valuta.Visible = True
        Me.tm_valuta.VisibleIndex = 6
        '
        'tm_cambio
        '
        Me.tm_cambio.AppearanceCell.Options.UseBackColor = True
        Me.tm_cambio.AppearanceCell.Options.UseTextOptions = True
        Me.tm_cambio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_cambio.Caption = "Cambio"
        Me.tm_cambio.Enabled = True
        Me.tm_cambio.FieldName = "tm_cambio"
        Me.tm_cambio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_cambio.Name = "tm_cambio"
        Me.tm_cambio.NTSRepositoryComboBox = Nothing
        Me.tm_cambio.NTSRepositoryItemCheck = Nothing
        Me.tm_cambio.NTSRepositoryItemMemo = Nothing
        Me.tm_cambio.NTSRepositoryItemText = Nothing
        Me.tm_cambio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_cambio.OptionsFilter.AllowFilter = False
        Me.tm_cambio.Visible = True
        Me.tm_cambio.VisibleIndex = 7
        '
        'tm_annpar
        '
        Me.tm_annpar.AppearanceCell.Options.UseBackColor = True
        Me.tm_annpar.AppearanceCell.Options.UseTextOptions = True
        Me.tm_annpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_annpar.Caption = "Anno Par"
        Me.tm_annpar.Enabled = True
        Me.tm_annpar.FieldName = "tm_annpar"
        Me.tm_annpar.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_annpar.Name = "tm_annpar"
        Me.tm_annpar.NTSRepositoryComboBox = Nothing
        Me.tm_annpar.NTSRepositoryItemCheck = Nothing
        Me.tm_annpar.NTSRepositoryItemMemo = Nothing
        Me.tm_annpar.NTSRepositoryItemText = Nothing
        Me.tm_annpar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_annpar.OptionsFilter.AllowFilter = False
        Me.tm_annpar.Visible = True
        Me.tm_annpar.VisibleIndex = 8
        '
        'tm_alfpar
        '
        Me.tm_alfpar.AppearanceCell.Options.UseBackColor = True
        Me.tm_alfpar.AppearanceCell.Options.UseTextOptions = True
        Me.tm_alfpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_alfpar.Caption = "Serie par"
        Me.tm_alfpar.Enabled = True
        Me.tm_alfpar.FieldName = "tm_alfpar"
        Me.tm_alfpar.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_alfpar.Name = "tm_alfpar"
        Me.tm_alfpar.NTSRepositoryComboBox = Nothing
        Me.tm_alfpar.NTSRepositoryItemCheck = Nothing
        Me.tm_alfpar.NTSRepositoryItemMemo = Nothing
        Me.tm_alfpar.NTSRepositoryItemText = Nothing
        Me.tm_alfpar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_alfpar.OptionsFilter.AllowFilter = False
        Me.tm_alfpar.Visible = True
        Me.tm_alfpar.VisibleIndex = 9
        '
        'tm_numpar
        '
        Me.tm_numpar.AppearanceCell.Options.UseBackColor = True
        Me.tm_numpar.AppearanceCell.Options.UseTextOptions = True
        Me.tm_numpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_numpar.Caption = "Numero par"
        Me.tm_numpar.Enabled = True
        Me.tm_numpar.FieldName = "tm_numpar"
        Me.tm_numpar.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_numpar.Name = "tm_numpar"
        Me.tm_numpar.NTSRepositoryComboBox = Nothing
        Me.tm_numpar.NTSRepositoryItemCheck = Nothing
        Me.tm_numpar.NTSRepositoryItemMemo = Nothing
        Me.tm_numpar.NTSRepositoryItemText = Nothing
        Me.tm_numpar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_numpar.OptionsFilter.AllowFilter = False
        Me.tm_numpar.Visible = True
        Me.tm_numpar.VisibleIndex = 10
        '
        'tm_datpar
        '
        Me.tm_datpar.AppearanceCell.Options.UseBackColor = True
        Me.tm_datpar.AppearanceCell.Options.UseTextOptions = True
        Me.tm_datpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_datpar.Caption = "Data par"
        Me.tm_datpar.Enabled = True
        Me.tm_datpar.FieldName = "tm_datpar"
        Me.tm_datpar.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_datpar.Name = "tm_datpar"
        Me.tm_datpar.NTSRepositoryComboBox = Nothing
        Me.tm_datpar.NTSRepositoryItemCheck = Nothing
        Me.tm_datpar.NTSRepositoryItemMemo = Nothing
        Me.tm_datpar.NTSRepositoryItemText = Nothing
        Me.tm_datpar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_datpar.OptionsFilter.AllowFilter = False
        Me.tm_datpar.Visible = True
        Me.tm_datpar.VisibleIndex = 11
        '
        'tm_coddest
        '
        Me.tm_coddest.AppearanceCell.Options.UseBackColor = True
        Me.tm_coddest.AppearanceCell.Options.UseTextOptions = True
        Me.tm_coddest.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_coddest.Caption = "Destinaz. 1"
        Me.tm_coddest.Enabled = True
        Me.tm_coddest.FieldName = "tm_coddest"
        Me.tm_coddest.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_coddest.Name = "tm_coddest"
        Me.tm_coddest.NTSRepositoryComboBox = Nothing
        Me.tm_coddest.NTSRepositoryItemCheck = Nothing
        Me.tm_coddest.NTSRepositoryItemMemo = Nothing
        Me.tm_coddest.NTSRepositoryItemText = Nothing
        Me.tm_coddest.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_coddest.OptionsFilter.AllowFilter = False
        Me.tm_coddest.Visible = True
        Me.tm_coddest.VisibleIndex = 12
        '
        'tm_codagen
        '
        Me.tm_codagen.AppearanceCell.Options.UseBackColor = True
        Me.tm_codagen.AppearanceCell.Options.UseTextOptions = True
        Me.tm_codagen.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_codagen.Caption = "Agente"
        Me.tm_codagen.Enabled = True
        Me.tm_codagen.FieldName = "tm_codagen"
        Me.tm_codagen.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_codagen.Name = "tm_codagen"
        Me.tm_codagen.NTSRepositoryComboBox = Nothing
        Me.tm_codagen.NTSRepositoryItemCheck = Nothing
        Me.tm_codagen.NTSRepositoryItemMemo = Nothing
        Me.tm_codagen.NTSRepositoryItemText = Nothing
        Me.tm_codagen.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_codagen.OptionsFilter.AllowFilter = False
        Me.tm_codagen.Visible = True
        Me.tm_codagen.VisibleIndex = 13
        '
        'tm_riferim
        '
        Me.tm_riferim.AppearanceCell.Options.UseBackColor = True
        Me.tm_riferim.AppearanceCell.Options.UseTextOptions = True
        Me.tm_riferim.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tm_riferim.Caption = "Riferimenti"
        Me.tm_riferim.Enabled = True
        Me.tm_riferim.FieldName = "tm_riferim"
        Me.tm_riferim.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tm_riferim.Name = "tm_riferim"
        Me.tm_riferim.NTSRepositoryComboBox = Nothing
        Me.tm_riferim.NTSRepositoryItemCheck = Nothing
        Me.tm_riferim.NTSRepositoryItemMemo = Nothing
        Me.tm_riferim.NTSRepositoryItemText = Nothing
        Me.tm_riferim.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tm_riferim.OptionsFilter.AllowFilter = False
        Me.tm_riferim.Visible = True
        Me.tm_riferim.VisibleIndex = 14
        '
        'TabPage3
        '
        Me.TabPage3.AllowDrop = True
        Me.TabPage3.Controls.Add(Me.pnCmd)
        Me.TabPage3.Controls.Add(Me.fmTco)
        Me.TabPage3.Controls.Add(Me.fmProvvigioni)
        Me.TabPage3.Controls.Add(Me.fmPartita)
        Me.TabPage3.Controls.Add(Me.fmTrasporto)
        Me.TabPage3.Controls.Add(Me.fmSpese)
        Me.TabPage3.Enable = True
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(738, 373)
        Me.TabPage3.Text = "&3 - Piede"
        '
        'pnCmd
        '
        Me.pnCmd.AllowDrop = True
        Me.pnCmd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnCmd.Appearance.Options.UseBackColor = True
        Me.pnCmd.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnCmd.Controls.Add(Me.cmdCastelletti)
        Me.pnCmd.Controls.Add(Me.cmdModifScad)
        Me.pnCmd.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnCmd.Location = New System.Drawing.Point(166, 347)
        Me.pnCmd.Name = "pnCmd"
        Me.pnCmd.NTSActiveTrasparency = True
        Me.pnCmd.Size = New System.Drawing.Size(302, 25)
        Me.pnCmd.TabIndex = 83
        Me.pnCmd.Text = "NtsPanel1"
        '
        'cmdCastelletti
        '
        Me.cmdCastelletti.ImageText = ""
        Me.cmdCastelletti.Location = New System.Drawing.Point(212, 2)
        Me.cmdCastelletti.Name = "cmdCastelletti"
        Me.cmdCastelletti.NTSContextMenu = Nothing
        Me.cmdCastelletti.Size = New System.Drawing.Size(90, 23)
        Me.cmdCastelletti.TabIndex = 83
        Me.cmdCastelletti.Text = "Castelletti"
        '
        'cmdModifScad
        '
        Me.cmdModifScad.ImageText = ""
        Me.cmdModifScad.Location = New System.Drawing.Point(99, 2)
        Me.cmdModifScad.Name = "cmdModifScad"
        Me.cmdModifScad.NTSContextMenu = Nothing
        Me.cmdModifScad.Size = New System.Drawing.Size(104, 23)
        Me.cmdModifScad.TabIndex = 81
        Me.cmdModifScad.Text = "Modifica scadenze"
        '
        'fmTco
        '
        Me.fmTco.AllowDrop = True
        Me.fmTco.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmTco.Appearance.Options.UseBackColor = True
        Me.fmTco.Controls.Add(Me.lbXx_codstag)
        Me.fmTco.Controls.Add(Me.lbXx_codcfam)
        Me.fmTco.Controls.Add(Me.edTm_codcfam)
        Me.fmTco.Controls.Add(Me.lbTm_codcfam)
        Me.fmTco.Controls.Add(Me.lbTm_codstag)
        Me.fmTco.Controls.Add(Me.edTm_annotco)
        Me.fmTco.Controls.Add(Me.edTm_codstag)
        Me.fmTco.Controls.Add(Me.lbTm_annotco)
        Me.fmTco.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmTco.Location = New System.Drawing.Point(169, 267)
        Me.fmTco.Name = "fmTco"
        Me.fmTco.Size = New System.Drawing.Size(308, 76)
        Me.fmTco.TabIndex = 80
        Me.fmTco.Text = "Taglie e colori"
        '
        'lbXx_codstag
        '
        Me.lbXx_codstag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codstag.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codstag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codstag.Location = New System.Drawing.Point(209, 21)
        Me.lbXx_codstag.Name = "lbXx_codstag"
        Me.lbXx_codstag.NTSDbField = ""
        Me.lbXx_codstag.Size = New System.Drawing.Size(91, 20)
        Me.lbXx_codstag.TabIndex = 83
        Me.lbXx_codstag.Tooltip = ""
        Me.lbXx_codstag.UseMnemonic = False
        '
        'lbXx_codcfam
        '
        Me.lbXx_codcfam.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codcfam.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcfam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcfam.Location = New System.Drawing.Point(116, 44)
        Me.lbXx_codcfam.Name = "lbXx_codcfam"
        Me.lbXx_codcfam.NTSDbField = ""
        Me.lbXx_codcfam.Size = New System.Drawing.Size(184, 20)
        Me.lbXx_codcfam.TabIndex = 82
        Me.lbXx_codcfam.Tooltip = ""
        Me.lbXx_codcfam.UseMnemonic = False
        '
        'edTm_codcfam
        '
        Me.edTm_codcfam.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codcfam.EditValue = " "
        Me.edTm_codcfam.Enabled = False
        Me.edTm_codcfam.Location = New System.Drawing.Point(57, 44)
        Me.edTm_codcfam.Name = "edTm_codcfam"
        Me.edTm_codcfam.NTSDbField = ""
        Me.edTm_codcfam.NTSForzaVisZoom = False
        Me.edTm_codcfam.NTSOldValue = " "
        Me.edTm_codcfam.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codcfam.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codcfam.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codcfam.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codcfam.Properties.AutoHeight = False
        Me.edTm_codcfam.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codcfam.Properties.MaxLength = 65536
        Me.edTm_codcfam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codcfam.Size = New System.Drawing.Size(52, 20)
        Me.edTm_codcfam.TabIndex = 81
        Me.edTm_codcfam.TextStr = " "
        '
        'lbTm_codcfam
        '
        Me.lbTm_codcfam.AutoSize = True
        Me.lbTm_codcfam.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codcfam.Location = New System.Drawing.Point(6, 47)
        Me.lbTm_codcfam.Name = "lbTm_codcfam"
        Me.lbTm_codcfam.NTSDbField = ""
        Me.lbTm_codcfam.Size = New System.Drawing.Size(45, 13)
        Me.lbTm_codcfam.TabIndex = 80
        Me.lbTm_codcfam.Text = "Famiglia"
        Me.lbTm_codcfam.Tooltip = ""
        Me.lbTm_codcfam.UseMnemonic = False
        '
        'lbTm_codstag
        '
        Me.lbTm_codstag.AutoSize = True
        Me.lbTm_codstag.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codstag.Location = New System.Drawing.Point(115, 25)
        Me.lbTm_codstag.Name = "lbTm_codstag"
        Me.lbTm_codstag.NTSDbField = ""
        Me.lbTm_codstag.Size = New System.Drawing.Size(49, 13)
        Me.lbTm_codstag.TabIndex = 79
        Me.lbTm_codstag.Text = "Stagione"
        Me.lbTm_codstag.Tooltip = ""
        Me.lbTm_codstag.UseMnemonic = False
        '
        'edTm_annotco
        '
        Me.edTm_annotco.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_annotco.EditValue = "0"
        Me.edTm_annotco.Enabled = False
        Me.edTm_annotco.Location = New System.Drawing.Point(57, 21)
        Me.edTm_annotco.Name = "edTm_annotco"
        Me.edTm_annotco.NTSDbField = ""
        Me.edTm_annotco.NTSFormat = "0"
        Me.edTm_annotco.NTSForzaVisZoom = False
        Me.edTm_annotco.NTSOldValue = ""
        Me.edTm_annotco.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_annotco.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_annotco.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_annotco.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_annotco.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_annotco.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_annotco.Properties.AutoHeight = False
        Me.edTm_annotco.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_annotco.Properties.MaxLength = 65536
        Me.edTm_annotco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_annotco.Size = New System.Drawing.Size(53, 20)
        Me.edTm_annotco.TabIndex = 76
        Me.edTm_annotco.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_annotco.TextInt = 0
        '
        'edTm_codstag
        '
        Me.edTm_codstag.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codstag.EditValue = "0"
        Me.edTm_codstag.Enabled = False
        Me.edTm_codstag.Location = New System.Drawing.Point(165, 21)
        Me.edTm_codstag.Name = "edTm_codstag"
        Me.edTm_codstag.NTSDbField = ""
        Me.edTm_codstag.NTSFormat = "0"
        Me.edTm_codstag.NTSForzaVisZoom = False
        Me.edTm_codstag.NTSOldValue = ""
        Me.edTm_codstag.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codstag.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codstag.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codstag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codstag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codstag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codstag.Properties.AutoHeight = False
        Me.edTm_codstag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codstag.Properties.MaxLength = 65536
        Me.edTm_codstag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codstag.Size = New System.Drawing.Size(42, 20)
        Me.edTm_codstag.TabIndex = 77
        Me.edTm_codstag.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codstag.TextInt = 0
        '
        'lbTm_annotco
        '
        Me.lbTm_annotco.AutoSize = True
        Me.lbTm_annotco.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_annotco.Location = New System.Drawing.Point(5, 24)
        Me.lbTm_annotco.Name = "lbTm_annotco"
        Me.lbTm_annotco.NTSDbField = ""
        Me.lbTm_annotco.Size = New System.Drawing.Size(32, 13)
        Me.lbTm_annotco.TabIndex = 78
        Me.lbTm_annotco.Text = "Anno"
        Me.lbTm_annotco.Tooltip = ""
        Me.lbTm_annotco.UseMnemonic = False
        '
        'fmProvvigioni
        '
        Me.fmProvvigioni.AllowDrop = True
        Me.fmProvvigioni.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmProvvigioni.Appearance.Options.UseBackColor = True
        Me.fmProvvigioni.Controls.Add(Me.ckTm_flprov)
        Me.fmProvvigioni.Controls.Add(Me.lbXx_codagen2)
        Me.fmProvvigioni.Controls.Add(Me.edtm_codagen2)
        Me.fmProvvigioni.Controls.Add(Me.lbtm_codagen2)
        Me.fmProvvigioni.Controls.Add(Me.edTm_totprov2)
        Me.fmProvvigioni.Controls.Add(Me.edTm_totprov)
        Me.fmProvvigioni.Controls.Add(Me.lbTm_totprov)
        Me.fmProvvigioni.Controls.Add(Me.edTm_impprov)
        Me.fmProvvigioni.Controls.Add(Me.lbTm_impprov)
        Me.fmProvvigioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmProvvigioni.Location = New System.Drawing.Point(5, 191)
        Me.fmProvvigioni.Name = "fmProvvigioni"
        Me.fmProvvigioni.Size = New System.Drawing.Size(407, 66)
        Me.fmProvvigioni.TabIndex = 3
        '
        'ckTm_flprov
        '
        Me.ckTm_flprov.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_flprov.Location = New System.Drawing.Point(3, 0)
        Me.ckTm_flprov.Name = "ckTm_flprov"
        Me.ckTm_flprov.NTSCheckValue = "S"
        Me.ckTm_flprov.NTSUnCheckValue = "N"
        Me.ckTm_flprov.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_flprov.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_flprov.Properties.AutoHeight = False
        Me.ckTm_flprov.Properties.Caption = "Provvigioni estratte"
        Me.ckTm_flprov.Size = New System.Drawing.Size(115, 19)
        Me.ckTm_flprov.TabIndex = 94
        '
        'lbXx_codagen2
        '
        Me.lbXx_codagen2.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codagen2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codagen2.Location = New System.Drawing.Point(149, 44)
        Me.lbXx_codagen2.Name = "lbXx_codagen2"
        Me.lbXx_codagen2.NTSDbField = ""
        Me.lbXx_codagen2.Size = New System.Drawing.Size(170, 20)
        Me.lbXx_codagen2.TabIndex = 60
        Me.lbXx_codagen2.Tooltip = ""
        Me.lbXx_codagen2.UseMnemonic = False
        '
        'edtm_codagen2
        '
        Me.edtm_codagen2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edtm_codagen2.Enabled = False
        Me.edtm_codagen2.Location = New System.Drawing.Point(66, 44)
        Me.edtm_codagen2.Name = "edtm_codagen2"
        Me.edtm_codagen2.NTSDbField = ""
        Me.edtm_codagen2.NTSFormat = "0"
        Me.edtm_codagen2.NTSForzaVisZoom = False
        Me.edtm_codagen2.NTSOldValue = ""
        Me.edtm_codagen2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edtm_codagen2.Properties.Appearance.Options.UseBackColor = True
        Me.edtm_codagen2.Properties.Appearance.Options.UseTextOptions = True
        Me.edtm_codagen2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edtm_codagen2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edtm_codagen2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edtm_codagen2.Properties.AutoHeight = False
        Me.edtm_codagen2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtm_codagen2.Properties.MaxLength = 65536
        Me.edtm_codagen2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edtm_codagen2.Size = New System.Drawing.Size(81, 20)
        Me.edtm_codagen2.TabIndex = 59
        Me.edtm_codagen2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtm_codagen2.TextInt = 0
        '
        'lbtm_codagen2
        '
        Me.lbtm_codagen2.AutoSize = True
        Me.lbtm_codagen2.BackColor = System.Drawing.Color.Transparent
        Me.lbtm_codagen2.Location = New System.Drawing.Point(4, 47)
        Me.lbtm_codagen2.Name = "lbtm_codagen2"
        Me.lbtm_codagen2.NTSDbField = ""
        Me.lbtm_codagen2.Size = New System.Drawing.Size(51, 13)
        Me.lbtm_codagen2.TabIndex = 57
        Me.lbtm_codagen2.Text = "Agente 2"
        Me.lbtm_codagen2.Tooltip = ""
        Me.lbtm_codagen2.UseMnemonic = False
        '
        'edTm_totprov2
        '
        Me.edTm_totprov2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_totprov2.Enabled = False
        Me.edTm_totprov2.Location = New System.Drawing.Point(325, 44)
        Me.edTm_totprov2.Name = "edTm_totprov2"
        Me.edTm_totprov2.NTSDbField = ""
        Me.edTm_totprov2.NTSFormat = "0"
        Me.edTm_totprov2.NTSForzaVisZoom = False
        Me.edTm_totprov2.NTSOldValue = ""
        Me.edTm_totprov2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_totprov2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_totprov2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_totprov2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_totprov2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_totprov2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_totprov2.Properties.AutoHeight = False
        Me.edTm_totprov2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_totprov2.Properties.MaxLength = 65536
        Me.edTm_totprov2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_totprov2.Size = New System.Drawing.Size(77, 20)
        Me.edTm_totprov2.TabIndex = 56
        Me.edTm_totprov2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_totprov2.TextInt = 0
        '
        'edTm_totprov
        '
        Me.edTm_totprov.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_totprov.Enabled = False
        Me.edTm_totprov.Location = New System.Drawing.Point(325, 22)
        Me.edTm_totprov.Name = "edTm_totprov"
        Me.edTm_totprov.NTSDbField = ""
        Me.edTm_totprov.NTSFormat = "0"
        Me.edTm_totprov.NTSForzaVisZoom = False
        Me.edTm_totprov.NTSOldValue = ""
        Me.edTm_totprov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_totprov.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_totprov.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_totprov.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_totprov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_totprov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_totprov.Properties.AutoHeight = False
    End Sub

#End Region

End Class
