Partial Public Class FRMVEFDIN_F
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart3()

        '
        'tm_numdoc
        '
        Me.tm_numdoc.AppearanceCell.Options.UseBackColor = True
        Me.tm_numdoc.AppearanceCell.Options.UseTextOptions = True
        Me.tm_numdoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_datdoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_totdoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_valuta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_cambio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_annpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_alfpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_numpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_datpar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_coddest.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_codagen.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.tm_riferim.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.pnCmd.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.pnCmd.Controls.Add(Me.cmdCastelletti)
        Me.pnCmd.Controls.Add(Me.cmdModifScad)
        Me.pnCmd.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnCmd.Location = New System.Drawing.Point(166, 347)
        Me.pnCmd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnCmd.LookAndFeel.UseDefaultLookAndFeel = False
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
        Me.cmdCastelletti.Size = New System.Drawing.Size(90, 23)
        Me.cmdCastelletti.TabIndex = 83
        Me.cmdCastelletti.Text = "Castelletti"
        '
        'cmdModifScad
        '
        Me.cmdModifScad.ImageText = ""
        Me.cmdModifScad.Location = New System.Drawing.Point(99, 2)
        Me.cmdModifScad.Name = "cmdModifScad"
        Me.cmdModifScad.Size = New System.Drawing.Size(104, 23)
        Me.cmdModifScad.TabIndex = 81
        Me.cmdModifScad.Text = "Modifica scadenze"
        '
        'fmProvvigioni
        '
        Me.fmProvvigioni.AllowDrop = True
        Me.fmProvvigioni.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmProvvigioni.Appearance.Options.UseBackColor = True
        Me.fmProvvigioni.Controls.Add(Me.ckTm_flprov)
        Me.fmProvvigioni.Controls.Add(Me.edTm_totprov)
        Me.fmProvvigioni.Controls.Add(Me.lbTm_totprov)
        Me.fmProvvigioni.Controls.Add(Me.edTm_impprov)
        Me.fmProvvigioni.Controls.Add(Me.lbTm_impprov)
        Me.fmProvvigioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmProvvigioni.Location = New System.Drawing.Point(5, 196)
        Me.fmProvvigioni.Name = "fmProvvigioni"
        Me.fmProvvigioni.Size = New System.Drawing.Size(407, 49)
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
        Me.ckTm_flprov.Properties.Caption = "Provvigioni estratte"
        Me.ckTm_flprov.Size = New System.Drawing.Size(115, 19)
        Me.ckTm_flprov.TabIndex = 94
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
        Me.edTm_totprov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_totprov.Properties.MaxLength = 65536
        Me.edTm_totprov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_totprov.Size = New System.Drawing.Size(77, 20)
        Me.edTm_totprov.TabIndex = 55
        '
        'lbTm_totprov
        '
        Me.lbTm_totprov.AutoSize = True
        Me.lbTm_totprov.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_totprov.Location = New System.Drawing.Point(242, 25)
        Me.lbTm_totprov.Name = "lbTm_totprov"
        Me.lbTm_totprov.NTSDbField = ""
        Me.lbTm_totprov.Size = New System.Drawing.Size(76, 13)
        Me.lbTm_totprov.TabIndex = 54
        Me.lbTm_totprov.Text = "Provv. agente"
        Me.lbTm_totprov.Tooltip = ""
        Me.lbTm_totprov.UseMnemonic = False
        '
        'edTm_impprov
        '
        Me.edTm_impprov.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impprov.Enabled = False
        Me.edTm_impprov.Location = New System.Drawing.Point(66, 22)
        Me.edTm_impprov.Name = "edTm_impprov"
        Me.edTm_impprov.NTSDbField = ""
        Me.edTm_impprov.NTSFormat = "0"
        Me.edTm_impprov.NTSForzaVisZoom = False
        Me.edTm_impprov.NTSOldValue = ""
        Me.edTm_impprov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impprov.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impprov.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impprov.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impprov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_impprov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_impprov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impprov.Properties.MaxLength = 65536
        Me.edTm_impprov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impprov.Size = New System.Drawing.Size(81, 20)
        Me.edTm_impprov.TabIndex = 53
        '
        'lbTm_impprov
        '
        Me.lbTm_impprov.AutoSize = True
        Me.lbTm_impprov.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_impprov.Location = New System.Drawing.Point(4, 25)
        Me.lbTm_impprov.Name = "lbTm_impprov"
        Me.lbTm_impprov.NTSDbField = ""
        Me.lbTm_impprov.Size = New System.Drawing.Size(55, 13)
        Me.lbTm_impprov.TabIndex = 52
        Me.lbTm_impprov.Text = "Imponibile"
        Me.lbTm_impprov.Tooltip = ""
        Me.lbTm_impprov.UseMnemonic = False
        '
        'fmPartita
        '
        Me.fmPartita.AllowDrop = True
        Me.fmPartita.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPartita.Appearance.Options.UseBackColor = True
        Me.fmPartita.Controls.Add(Me.lbTm_datpar)
        Me.fmPartita.Controls.Add(Me.edTm_datpar)
        Me.fmPartita.Controls.Add(Me.edTm_numpar)
        Me.fmPartita.Controls.Add(Me.lbTm_numpar)
        Me.fmPartita.Controls.Add(Me.edTm_alfpar)
        Me.fmPartita.Controls.Add(Me.lbTm_annpar)
        Me.fmPartita.Controls.Add(Me.edTm_annpar)
        Me.fmPartita.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPartita.Location = New System.Drawing.Point(5, 267)
        Me.fmPartita.Name = "fmPartita"
        Me.fmPartita.Size = New System.Drawing.Size(160, 105)
        Me.fmPartita.TabIndex = 2
        Me.fmPartita.Text = "Partita doc. ricevuto"
        '
        'lbTm_datpar
        '
        Me.lbTm_datpar.AutoSize = True
        Me.lbTm_datpar.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_datpar.Location = New System.Drawing.Point(5, 76)
        Me.lbTm_datpar.Name = "lbTm_datpar"
        Me.lbTm_datpar.NTSDbField = ""
        Me.lbTm_datpar.Size = New System.Drawing.Size(30, 13)
        Me.lbTm_datpar.TabIndex = 74
        Me.lbTm_datpar.Text = "Data"
        Me.lbTm_datpar.Tooltip = ""
        Me.lbTm_datpar.UseMnemonic = False
        '
        'edTm_datpar
        '
        Me.edTm_datpar.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datpar.Location = New System.Drawing.Point(67, 73)
        Me.edTm_datpar.Name = "edTm_datpar"
        Me.edTm_datpar.NTSDbField = ""
        Me.edTm_datpar.NTSForzaVisZoom = False
        Me.edTm_datpar.NTSOldValue = ""
        Me.edTm_datpar.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_datpar.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_datpar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_datpar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_datpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datpar.Properties.MaxLength = 65536
        Me.edTm_datpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datpar.Size = New System.Drawing.Size(90, 20)
        Me.edTm_datpar.TabIndex = 73
        '
        'edTm_numpar
        '
        Me.edTm_numpar.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_numpar.EditValue = ""
        Me.edTm_numpar.Location = New System.Drawing.Point(67, 50)
        Me.edTm_numpar.Name = "edTm_numpar"
        Me.edTm_numpar.NTSDbField = ""
        Me.edTm_numpar.NTSFormat = "0"
        Me.edTm_numpar.NTSForzaVisZoom = False
        Me.edTm_numpar.NTSOldValue = ""
        Me.edTm_numpar.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_numpar.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_numpar.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_numpar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_numpar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_numpar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_numpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_numpar.Properties.MaxLength = 65536
        Me.edTm_numpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_numpar.Size = New System.Drawing.Size(90, 20)
        Me.edTm_numpar.TabIndex = 72
        '
        'lbTm_numpar
        '
        Me.lbTm_numpar.AutoSize = True
        Me.lbTm_numpar.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_numpar.Location = New System.Drawing.Point(5, 53)
        Me.lbTm_numpar.Name = "lbTm_numpar"
        Me.lbTm_numpar.NTSDbField = ""
        Me.lbTm_numpar.Size = New System.Drawing.Size(44, 13)
        Me.lbTm_numpar.TabIndex = 71
        Me.lbTm_numpar.Text = "Numero"
        Me.lbTm_numpar.Tooltip = ""
        Me.lbTm_numpar.UseMnemonic = False
        '
        'edTm_alfpar
        '
        Me.edTm_alfpar.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_alfpar.Location = New System.Drawing.Point(112, 26)
        Me.edTm_alfpar.Name = "edTm_alfpar"
        Me.edTm_alfpar.NTSDbField = ""
        Me.edTm_alfpar.NTSForzaVisZoom = False
        Me.edTm_alfpar.NTSOldValue = ""
        Me.edTm_alfpar.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_alfpar.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_alfpar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_alfpar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_alfpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_alfpar.Properties.MaxLength = 65536
        Me.edTm_alfpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_alfpar.Size = New System.Drawing.Size(45, 20)
        Me.edTm_alfpar.TabIndex = 70
        '
        'lbTm_annpar
        '
        Me.lbTm_annpar.AutoSize = True
        Me.lbTm_annpar.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_annpar.Location = New System.Drawing.Point(5, 29)
        Me.lbTm_annpar.Name = "lbTm_annpar"
        Me.lbTm_annpar.NTSDbField = ""
        Me.lbTm_annpar.Size = New System.Drawing.Size(59, 13)
        Me.lbTm_annpar.TabIndex = 68
        Me.lbTm_annpar.Text = "Anno/serie"
        Me.lbTm_annpar.Tooltip = ""
        Me.lbTm_annpar.UseMnemonic = False
        '
        'edTm_annpar
        '
        Me.edTm_annpar.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_annpar.EditValue = ""
        Me.edTm_annpar.Location = New System.Drawing.Point(67, 26)
        Me.edTm_annpar.Name = "edTm_annpar"
        Me.edTm_annpar.NTSDbField = ""
        Me.edTm_annpar.NTSFormat = "0"
        Me.edTm_annpar.NTSForzaVisZoom = False
        Me.edTm_annpar.NTSOldValue = ""
        Me.edTm_annpar.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_annpar.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_annpar.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_annpar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_annpar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_annpar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_annpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_annpar.Properties.MaxLength = 65536
        Me.edTm_annpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_annpar.Size = New System.Drawing.Size(42, 20)
        Me.edTm_annpar.TabIndex = 43
        '
        'fmTrasporto
        '
        Me.fmTrasporto.AllowDrop = True
        Me.fmTrasporto.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmTrasporto.Appearance.Options.UseBackColor = True
        Me.fmTrasporto.Controls.Add(Me.edTotQuant)
        Me.fmTrasporto.Controls.Add(Me.lbTm_acuradi)
        Me.fmTrasporto.Controls.Add(Me.edTm_aspetto)
        Me.fmTrasporto.Controls.Add(Me.edTm_pesonetto)
        Me.fmTrasporto.Controls.Add(Me.lbPesoNettoLordo)
        Me.fmTrasporto.Controls.Add(Me.edTm_peso)
        Me.fmTrasporto.Controls.Add(Me.edTm_totcoll)
        Me.fmTrasporto.Controls.Add(Me.lbTm_totcoll)
        Me.fmTrasporto.Controls.Add(Me.lbXx_porto)
        Me.fmTrasporto.Controls.Add(Me.edTm_porto)
        Me.fmTrasporto.Controls.Add(Me.lbTm_porto)
        Me.fmTrasporto.Controls.Add(Me.cbTm_acuradi)
        Me.fmTrasporto.Controls.Add(Me.lbXx_vettor2)
        Me.fmTrasporto.Controls.Add(Me.edTm_vettor2)
        Me.fmTrasporto.Controls.Add(Me.lbTm_vettor2)
        Me.fmTrasporto.Controls.Add(Me.lbXx_coddest2)
        Me.fmTrasporto.Controls.Add(Me.edTm_coddest2)
        Me.fmTrasporto.Controls.Add(Me.lbTm_coddest2)
        Me.fmTrasporto.Controls.Add(Me.edTm_codaspe)
        Me.fmTrasporto.Controls.Add(Me.lbTm_codaspe)
        Me.fmTrasporto.Controls.Add(Me.lbXx_caustra)
        Me.fmTrasporto.Controls.Add(Me.edTm_caustra)
        Me.fmTrasporto.Controls.Add(Me.lbTm_caustra)
        Me.fmTrasporto.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmTrasporto.Location = New System.Drawing.Point(5, 4)
        Me.fmTrasporto.Name = "fmTrasporto"
        Me.fmTrasporto.Size = New System.Drawing.Size(407, 177)
        Me.fmTrasporto.TabIndex = 1
        Me.fmTrasporto.Text = "Trasporto"
        '
        'edTotQuant
        '
        Me.edTotQuant.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTotQuant.Enabled = False
        Me.edTotQuant.Location = New System.Drawing.Point(148, 153)
        Me.edTotQuant.Name = "edTotQuant"
        Me.edTotQuant.NTSDbField = ""
        Me.edTotQuant.NTSFormat = "0"
        Me.edTotQuant.NTSForzaVisZoom = False
        Me.edTotQuant.NTSOldValue = ""
        Me.edTotQuant.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTotQuant.Properties.Appearance.Options.UseBackColor = True
        Me.edTotQuant.Properties.Appearance.Options.UseTextOptions = True
        Me.edTotQuant.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTotQuant.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTotQuant.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTotQuant.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTotQuant.Properties.MaxLength = 65536
        Me.edTotQuant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTotQuant.Size = New System.Drawing.Size(72, 20)
        Me.edTotQuant.TabIndex = 75
        '
        'lbTm_acuradi
        '
        Me.lbTm_acuradi.AutoSize = True
        Me.lbTm_acuradi.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_acuradi.Location = New System.Drawing.Point(5, 66)
        Me.lbTm_acuradi.Name = "lbTm_acuradi"
        Me.lbTm_acuradi.NTSDbField = ""
        Me.lbTm_acuradi.Size = New System.Drawing.Size(88, 13)
        Me.lbTm_acuradi.TabIndex = 73
        Me.lbTm_acuradi.Text = "Trasp. a cura del"
        Me.lbTm_acuradi.Tooltip = ""
        Me.lbTm_acuradi.UseMnemonic = False
        '
        'edTm_aspetto
        '
        Me.edTm_aspetto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edTm_aspetto.Location = New System.Drawing.Point(150, 41)
        Me.edTm_aspetto.Name = "edTm_aspetto"
        Me.edTm_aspetto.NTSDbField = ""
        Me.edTm_aspetto.NTSForzaVisZoom = False
        Me.edTm_aspetto.NTSOldValue = ""
        Me.edTm_aspetto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_aspetto.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_aspetto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_aspetto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_aspetto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_aspetto.Properties.MaxLength = 65536
        Me.edTm_aspetto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_aspetto.Size = New System.Drawing.Size(252, 20)
        Me.edTm_aspetto.TabIndex = 72
        '
        'edTm_pesonetto
        '
        Me.edTm_pesonetto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_pesonetto.Enabled = False
        Me.edTm_pesonetto.Location = New System.Drawing.Point(280, 153)
        Me.edTm_pesonetto.Name = "edTm_pesonetto"
        Me.edTm_pesonetto.NTSDbField = ""
        Me.edTm_pesonetto.NTSFormat = "0"
        Me.edTm_pesonetto.NTSForzaVisZoom = False
        Me.edTm_pesonetto.NTSOldValue = ""
        Me.edTm_pesonetto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_pesonetto.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_pesonetto.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_pesonetto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_pesonetto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_pesonetto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_pesonetto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_pesonetto.Properties.MaxLength = 65536
        Me.edTm_pesonetto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_pesonetto.Size = New System.Drawing.Size(60, 20)
        Me.edTm_pesonetto.TabIndex = 71
        '
        'lbPesoNettoLordo
        '
        Me.lbPesoNettoLordo.AutoSize = True
        Me.lbPesoNettoLordo.BackColor = System.Drawing.Color.Transparent
        Me.lbPesoNettoLordo.Location = New System.Drawing.Point(222, 156)
        Me.lbPesoNettoLordo.Name = "lbPesoNettoLordo"
        Me.lbPesoNettoLordo.NTSDbField = ""
        Me.lbPesoNettoLordo.Size = New System.Drawing.Size(59, 13)
        Me.lbPesoNettoLordo.TabIndex = 70
        Me.lbPesoNettoLordo.Text = "Pes net/lor"
        Me.lbPesoNettoLordo.Tooltip = ""
        Me.lbPesoNettoLordo.UseMnemonic = False
        '
        'edTm_peso
        '
        Me.edTm_peso.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_peso.Enabled = False
        Me.edTm_peso.Location = New System.Drawing.Point(341, 153)
        Me.edTm_peso.Name = "edTm_peso"
        Me.edTm_peso.NTSDbField = ""
        Me.edTm_peso.NTSFormat = "0"
        Me.edTm_peso.NTSForzaVisZoom = False
        Me.edTm_peso.NTSOldValue = ""
        Me.edTm_peso.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_peso.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_peso.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_peso.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_peso.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_peso.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_peso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_peso.Properties.MaxLength = 65536
        Me.edTm_peso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_peso.Size = New System.Drawing.Size(60, 20)
        Me.edTm_peso.TabIndex = 69
    End Sub

End Class
