Imports System.Data.SqlClient
Imports SytaVan.CLN__STD

Partial Public Class FRMVEFDIN
    Inherits FRM__CHIL
    Private Sub InitializeComponentPart8()
        Me.edTm_banc2.TabIndex = 50
        Me.edTm_banc2.TextStr = ""
        Me.edTm_banc1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.edTm_banc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_banc1.Location = New System.Drawing.Point(144, 22)
        Me.edTm_banc1.Name = "edTm_banc1"
        Me.edTm_banc1.NTSDbField = ""
        Me.edTm_banc1.NTSForzaVisZoom = False
        Me.edTm_banc1.NTSOldValue = ""
        Me.edTm_banc1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_banc1.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_banc1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_banc1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_banc1.Properties.AutoHeight = False
        Me.edTm_banc1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_banc1.Properties.MaxLength = 65536
        Me.edTm_banc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_banc1.Size = New System.Drawing.Size(210, 20)
        Me.edTm_banc1.TabIndex = 49
        Me.edTm_banc1.TextStr = ""
        '
        'edTm_cab
        '
        Me.edTm_cab.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_cab.Location = New System.Drawing.Point(88, 44)
        Me.edTm_cab.Name = "edTm_cab"
        Me.edTm_cab.NTSDbField = ""
        Me.edTm_cab.NTSFormat = "0"
        Me.edTm_cab.NTSForzaVisZoom = False
        Me.edTm_cab.NTSOldValue = ""
        Me.edTm_cab.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_cab.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_cab.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_cab.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_cab.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_cab.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_cab.Properties.AutoHeight = False
        Me.edTm_cab.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_cab.Properties.MaxLength = 65536
        Me.edTm_cab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_cab.Size = New System.Drawing.Size(52, 20)
        Me.edTm_cab.TabIndex = 48
        Me.edTm_cab.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_cab.TextInt = 0
        '
        'edTm_abi
        '
        Me.edTm_abi.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_abi.Location = New System.Drawing.Point(88, 22)
        Me.edTm_abi.Name = "edTm_abi"
        Me.edTm_abi.NTSDbField = ""
        Me.edTm_abi.NTSFormat = "0"
        Me.edTm_abi.NTSForzaVisZoom = False
        Me.edTm_abi.NTSOldValue = ""
        Me.edTm_abi.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_abi.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_abi.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_abi.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_abi.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_abi.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_abi.Properties.AutoHeight = False
        Me.edTm_abi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_abi.Properties.MaxLength = 65536
        Me.edTm_abi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_abi.Size = New System.Drawing.Size(52, 20)
        Me.edTm_abi.TabIndex = 47
        Me.edTm_abi.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_abi.TextInt = 0
        '
        'lbTm_cab
        '
        Me.lbTm_cab.AutoSize = True
        Me.lbTm_cab.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_cab.Location = New System.Drawing.Point(7, 47)
        Me.lbTm_cab.Name = "lbTm_cab"
        Me.lbTm_cab.NTSDbField = ""
        Me.lbTm_cab.Size = New System.Drawing.Size(26, 13)
        Me.lbTm_cab.TabIndex = 6
        Me.lbTm_cab.Text = "Cab"
        Me.lbTm_cab.Tooltip = ""
        Me.lbTm_cab.UseMnemonic = False
        '
        'lbTm_abi
        '
        Me.lbTm_abi.AutoSize = True
        Me.lbTm_abi.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_abi.Location = New System.Drawing.Point(7, 25)
        Me.lbTm_abi.Name = "lbTm_abi"
        Me.lbTm_abi.NTSDbField = ""
        Me.lbTm_abi.Size = New System.Drawing.Size(22, 13)
        Me.lbTm_abi.TabIndex = 5
        Me.lbTm_abi.Text = "Abi"
        Me.lbTm_abi.Tooltip = ""
        Me.lbTm_abi.UseMnemonic = False
        '
        'lbTm_datapag
        '
        Me.lbTm_datapag.AutoSize = True
        Me.lbTm_datapag.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_datapag.Location = New System.Drawing.Point(184, 61)
        Me.lbTm_datapag.Name = "lbTm_datapag"
        Me.lbTm_datapag.NTSDbField = ""
        Me.lbTm_datapag.Size = New System.Drawing.Size(64, 13)
        Me.lbTm_datapag.TabIndex = 4
        Me.lbTm_datapag.Text = "Data 1 pag."
        Me.lbTm_datapag.Tooltip = ""
        Me.lbTm_datapag.UseMnemonic = False
        '
        'lbTm_scopag
        '
        Me.lbTm_scopag.AutoSize = True
        Me.lbTm_scopag.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_scopag.Location = New System.Drawing.Point(2, 61)
        Me.lbTm_scopag.Name = "lbTm_scopag"
        Me.lbTm_scopag.NTSDbField = ""
        Me.lbTm_scopag.Size = New System.Drawing.Size(79, 13)
        Me.lbTm_scopag.TabIndex = 3
        Me.lbTm_scopag.Text = "Sconto Pagam."
        Me.lbTm_scopag.Tooltip = ""
        Me.lbTm_scopag.UseMnemonic = False
        '
        'lbTm_codpaga
        '
        Me.lbTm_codpaga.AutoSize = True
        Me.lbTm_codpaga.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codpaga.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTm_codpaga.Location = New System.Drawing.Point(2, 37)
        Me.lbTm_codpaga.Name = "lbTm_codpaga"
        Me.lbTm_codpaga.NTSDbField = ""
        Me.lbTm_codpaga.Size = New System.Drawing.Size(69, 13)
        Me.lbTm_codpaga.TabIndex = 2
        Me.lbTm_codpaga.Text = "Cod. Pagam."
        Me.lbTm_codpaga.Tooltip = ""
        Me.lbTm_codpaga.UseMnemonic = False
        '
        'lbTm_listino
        '
        Me.lbTm_listino.AutoSize = True
        Me.lbTm_listino.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_listino.Location = New System.Drawing.Point(2, 14)
        Me.lbTm_listino.Name = "lbTm_listino"
        Me.lbTm_listino.NTSDbField = ""
        Me.lbTm_listino.Size = New System.Drawing.Size(37, 13)
        Me.lbTm_listino.TabIndex = 1
        Me.lbTm_listino.Text = "Listino"
        Me.lbTm_listino.Tooltip = ""
        Me.lbTm_listino.UseMnemonic = False
        '
        'pnTestataSx
        '
        Me.pnTestataSx.AllowDrop = True
        Me.pnTestataSx.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnTestataSx.Appearance.Options.UseBackColor = True
        Me.pnTestataSx.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnTestataSx.Controls.Add(Me.lbXx_causcap)
        Me.pnTestataSx.Controls.Add(Me.edTm_causcap)
        Me.pnTestataSx.Controls.Add(Me.lbTm_causcap)
        Me.pnTestataSx.Controls.Add(Me.lbXx_causale)
        Me.pnTestataSx.Controls.Add(Me.edTm_causale)
        Me.pnTestataSx.Controls.Add(Me.lbTm_causale)
        Me.pnTestataSx.Controls.Add(Me.lbXx_contfatt)
        Me.pnTestataSx.Controls.Add(Me.edTm_contfatt)
        Me.pnTestataSx.Controls.Add(Me.lbTm_contfatt)
        Me.pnTestataSx.Controls.Add(Me.lbXx_controp)
        Me.pnTestataSx.Controls.Add(Me.lbTm_controp)
        Me.pnTestataSx.Controls.Add(Me.edTm_controp)
        Me.pnTestataSx.Controls.Add(Me.lbXx_magimp)
        Me.pnTestataSx.Controls.Add(Me.lbXx_magaz2)
        Me.pnTestataSx.Controls.Add(Me.edTm_magimp)
        Me.pnTestataSx.Controls.Add(Me.edTm_magaz2)
        Me.pnTestataSx.Controls.Add(Me.lbTm_magimp)
        Me.pnTestataSx.Controls.Add(Me.lbTm_magaz2)
        Me.pnTestataSx.Controls.Add(Me.fmStato)
        Me.pnTestataSx.Controls.Add(Me.edTm_riferim)
        Me.pnTestataSx.Controls.Add(Me.lbXx_codese)
        Me.pnTestataSx.Controls.Add(Me.lbXx_magaz)
        Me.pnTestataSx.Controls.Add(Me.edTm_codese)
        Me.pnTestataSx.Controls.Add(Me.edTm_magaz)
        Me.pnTestataSx.Controls.Add(Me.lbXx_codagen)
        Me.pnTestataSx.Controls.Add(Me.lbXx_tipobf)
        Me.pnTestataSx.Controls.Add(Me.edtm_codagen)
        Me.pnTestataSx.Controls.Add(Me.edTm_tipobf)
        Me.pnTestataSx.Controls.Add(Me.lbTm_riferim)
        Me.pnTestataSx.Controls.Add(Me.lbTm_codese)
        Me.pnTestataSx.Controls.Add(Me.lbTm_magaz)
        Me.pnTestataSx.Controls.Add(Me.lbtm_codagen)
        Me.pnTestataSx.Controls.Add(Me.lbTm_tipobf)
        Me.pnTestataSx.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnTestataSx.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnTestataSx.Location = New System.Drawing.Point(0, 0)
        Me.pnTestataSx.Name = "pnTestataSx"
        Me.pnTestataSx.NTSActiveTrasparency = True
        Me.pnTestataSx.Size = New System.Drawing.Size(367, 373)
        Me.pnTestataSx.TabIndex = 0
        '
        'lbXx_causcap
        '
        Me.lbXx_causcap.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_causcap.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_causcap.Location = New System.Drawing.Point(151, 194)
        Me.lbXx_causcap.Name = "lbXx_causcap"
        Me.lbXx_causcap.NTSDbField = ""
        Me.lbXx_causcap.Size = New System.Drawing.Size(208, 20)
        Me.lbXx_causcap.TabIndex = 95
        Me.lbXx_causcap.Tooltip = ""
        Me.lbXx_causcap.UseMnemonic = False
        '
        'edTm_causcap
        '
        Me.edTm_causcap.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_causcap.Enabled = False
        Me.edTm_causcap.Location = New System.Drawing.Point(98, 194)
        Me.edTm_causcap.Name = "edTm_causcap"
        Me.edTm_causcap.NTSDbField = ""
        Me.edTm_causcap.NTSFormat = "0"
        Me.edTm_causcap.NTSForzaVisZoom = False
        Me.edTm_causcap.NTSOldValue = ""
        Me.edTm_causcap.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_causcap.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_causcap.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_causcap.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_causcap.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_causcap.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_causcap.Properties.AutoHeight = False
        Me.edTm_causcap.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_causcap.Properties.MaxLength = 65536
        Me.edTm_causcap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_causcap.Size = New System.Drawing.Size(52, 20)
        Me.edTm_causcap.TabIndex = 94
        Me.edTm_causcap.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_causcap.TextInt = 0
        '
        'lbTm_causcap
        '
        Me.lbTm_causcap.AutoSize = True
        Me.lbTm_causcap.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_causcap.Location = New System.Drawing.Point(5, 197)
        Me.lbTm_causcap.Name = "lbTm_causcap"
        Me.lbTm_causcap.NTSDbField = ""
        Me.lbTm_causcap.Size = New System.Drawing.Size(81, 13)
        Me.lbTm_causcap.TabIndex = 93
        Me.lbTm_causcap.Text = "Causale scarico"
        Me.lbTm_causcap.Tooltip = ""
        Me.lbTm_causcap.UseMnemonic = False
        '
        'lbXx_causale
        '
        Me.lbXx_causale.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_causale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_causale.Location = New System.Drawing.Point(151, 104)
        Me.lbXx_causale.Name = "lbXx_causale"
        Me.lbXx_causale.NTSDbField = ""
        Me.lbXx_causale.Size = New System.Drawing.Size(208, 20)
        Me.lbXx_causale.TabIndex = 92
        Me.lbXx_causale.Tooltip = ""
        Me.lbXx_causale.UseMnemonic = False
        '
        'edTm_causale
        '
        Me.edTm_causale.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_causale.Enabled = False
        Me.edTm_causale.Location = New System.Drawing.Point(98, 104)
        Me.edTm_causale.Name = "edTm_causale"
        Me.edTm_causale.NTSDbField = ""
        Me.edTm_causale.NTSFormat = "0"
        Me.edTm_causale.NTSForzaVisZoom = False
        Me.edTm_causale.NTSOldValue = ""
        Me.edTm_causale.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_causale.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_causale.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_causale.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_causale.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_causale.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_causale.Properties.AutoHeight = False
        Me.edTm_causale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_causale.Properties.MaxLength = 65536
        Me.edTm_causale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_causale.Size = New System.Drawing.Size(52, 20)
        Me.edTm_causale.TabIndex = 91
        Me.edTm_causale.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_causale.TextInt = 0
        '
        'lbTm_causale
        '
        Me.lbTm_causale.AutoSize = True
        Me.lbTm_causale.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_causale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTm_causale.Location = New System.Drawing.Point(5, 107)
        Me.lbTm_causale.Name = "lbTm_causale"
        Me.lbTm_causale.NTSDbField = ""
        Me.lbTm_causale.Size = New System.Drawing.Size(88, 13)
        Me.lbTm_causale.TabIndex = 90
        Me.lbTm_causale.Text = "Causale magazz."
        Me.lbTm_causale.Tooltip = ""
        Me.lbTm_causale.UseMnemonic = False
        '
        'lbXx_contfatt
        '
        Me.lbXx_contfatt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_contfatt.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contfatt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contfatt.Location = New System.Drawing.Point(182, 241)
        Me.lbXx_contfatt.Name = "lbXx_contfatt"
        Me.lbXx_contfatt.NTSDbField = ""
        Me.lbXx_contfatt.Size = New System.Drawing.Size(177, 20)
        Me.lbXx_contfatt.TabIndex = 89
        Me.lbXx_contfatt.Tooltip = ""
        Me.lbXx_contfatt.UseMnemonic = False
        '
        'edTm_contfatt
        '
        Me.edTm_contfatt.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_contfatt.Enabled = False
        Me.edTm_contfatt.Location = New System.Drawing.Point(98, 241)
        Me.edTm_contfatt.Name = "edTm_contfatt"
        Me.edTm_contfatt.NTSDbField = ""
        Me.edTm_contfatt.NTSFormat = "0"
        Me.edTm_contfatt.NTSForzaVisZoom = False
        Me.edTm_contfatt.NTSOldValue = ""
        Me.edTm_contfatt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_contfatt.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_contfatt.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_contfatt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_contfatt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_contfatt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_contfatt.Properties.AutoHeight = False
        Me.edTm_contfatt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_contfatt.Properties.MaxLength = 65536
        Me.edTm_contfatt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_contfatt.Size = New System.Drawing.Size(80, 20)
        Me.edTm_contfatt.TabIndex = 88
        Me.edTm_contfatt.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_contfatt.TextInt = 0
        '
        'lbTm_contfatt
        '
        Me.lbTm_contfatt.AutoSize = True
        Me.lbTm_contfatt.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_contfatt.Location = New System.Drawing.Point(5, 244)
        Me.lbTm_contfatt.Name = "lbTm_contfatt"
        Me.lbTm_contfatt.NTSDbField = ""
        Me.lbTm_contfatt.Size = New System.Drawing.Size(82, 13)
        Me.lbTm_contfatt.TabIndex = 87
        Me.lbTm_contfatt.Text = "Conto fatturaz."
        Me.lbTm_contfatt.Tooltip = ""
        Me.lbTm_contfatt.UseMnemonic = False
        '
        'lbXx_controp
        '
        Me.lbXx_controp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_controp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_controp.Location = New System.Drawing.Point(151, 81)
        Me.lbXx_controp.Name = "lbXx_controp"
        Me.lbXx_controp.NTSDbField = ""
        Me.lbXx_controp.Size = New System.Drawing.Size(207, 20)
        Me.lbXx_controp.TabIndex = 85
        Me.lbXx_controp.Tooltip = ""
        Me.lbXx_controp.UseMnemonic = False
        '
        'lbTm_controp
        '
        Me.lbTm_controp.AutoSize = True
        Me.lbTm_controp.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_controp.Location = New System.Drawing.Point(5, 84)
        Me.lbTm_controp.Name = "lbTm_controp"
        Me.lbTm_controp.NTSDbField = ""
        Me.lbTm_controp.Size = New System.Drawing.Size(76, 13)
        Me.lbTm_controp.TabIndex = 84
        Me.lbTm_controp.Text = "Cod. Controp."
        Me.lbTm_controp.Tooltip = ""
        Me.lbTm_controp.UseMnemonic = False
        '
        'edTm_controp
        '
        Me.edTm_controp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_controp.Enabled = False
        Me.edTm_controp.Location = New System.Drawing.Point(98, 81)
        Me.edTm_controp.Name = "edTm_controp"
        Me.edTm_controp.NTSDbField = ""
        Me.edTm_controp.NTSFormat = "0"
        Me.edTm_controp.NTSForzaVisZoom = False
        Me.edTm_controp.NTSOldValue = ""
        Me.edTm_controp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_controp.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_controp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_controp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_controp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_controp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_controp.Properties.AutoHeight = False
        Me.edTm_controp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_controp.Properties.MaxLength = 65536
        Me.edTm_controp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_controp.Size = New System.Drawing.Size(51, 20)
        Me.edTm_controp.TabIndex = 83
        Me.edTm_controp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_controp.TextInt = 0
        '
        'lbXx_magimp
        '
        Me.lbXx_magimp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_magimp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_magimp.Location = New System.Drawing.Point(151, 172)
        Me.lbXx_magimp.Name = "lbXx_magimp"
        Me.lbXx_magimp.NTSDbField = ""
        Me.lbXx_magimp.Size = New System.Drawing.Size(208, 20)
        Me.lbXx_magimp.TabIndex = 64
        Me.lbXx_magimp.Tooltip = ""
        Me.lbXx_magimp.UseMnemonic = False
        '
        'lbXx_magaz2
        '
        Me.lbXx_magaz2.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_magaz2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_magaz2.Location = New System.Drawing.Point(151, 150)
        Me.lbXx_magaz2.Name = "lbXx_magaz2"
        Me.lbXx_magaz2.NTSDbField = ""
        Me.lbXx_magaz2.Size = New System.Drawing.Size(208, 20)
        Me.lbXx_magaz2.TabIndex = 63
        Me.lbXx_magaz2.Tooltip = ""
        Me.lbXx_magaz2.UseMnemonic = False
        '
        'edTm_magimp
        '
        Me.edTm_magimp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_magimp.Enabled = False
        Me.edTm_magimp.Location = New System.Drawing.Point(98, 172)
        Me.edTm_magimp.Name = "edTm_magimp"
        Me.edTm_magimp.NTSDbField = ""
        Me.edTm_magimp.NTSFormat = "0"
        Me.edTm_magimp.NTSForzaVisZoom = False
        Me.edTm_magimp.NTSOldValue = ""
        Me.edTm_magimp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_magimp.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_magimp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_magimp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_magimp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_magimp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_magimp.Properties.AutoHeight = False
        Me.edTm_magimp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_magimp.Properties.MaxLength = 65536
        Me.edTm_magimp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_magimp.Size = New System.Drawing.Size(52, 20)
        Me.edTm_magimp.TabIndex = 62
        Me.edTm_magimp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_magimp.TextInt = 0
        '
        'edTm_magaz2
        '
        Me.edTm_magaz2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_magaz2.Enabled = False
        Me.edTm_magaz2.Location = New System.Drawing.Point(98, 150)
        Me.edTm_magaz2.Name = "edTm_magaz2"
        Me.edTm_magaz2.NTSDbField = ""
        Me.edTm_magaz2.NTSFormat = "0"
        Me.edTm_magaz2.NTSForzaVisZoom = False
        Me.edTm_magaz2.NTSOldValue = ""
        Me.edTm_magaz2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_magaz2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_magaz2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_magaz2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_magaz2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_magaz2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_magaz2.Properties.AutoHeight = False
        Me.edTm_magaz2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_magaz2.Properties.MaxLength = 65536
        Me.edTm_magaz2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_magaz2.Size = New System.Drawing.Size(52, 20)
        Me.edTm_magaz2.TabIndex = 61
        Me.edTm_magaz2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_magaz2.TextInt = 0
        '
        'lbTm_magimp
        '
        Me.lbTm_magimp.AutoSize = True
        Me.lbTm_magimp.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_magimp.Location = New System.Drawing.Point(5, 175)
        Me.lbTm_magimp.Name = "lbTm_magimp"
        Me.lbTm_magimp.NTSDbField = ""
        Me.lbTm_magimp.Size = New System.Drawing.Size(80, 13)
        Me.lbTm_magimp.TabIndex = 60
        Me.lbTm_magimp.Text = "Magazzino imp."
        Me.lbTm_magimp.Tooltip = ""
        Me.lbTm_magimp.UseMnemonic = False
        '
        'lbTm_magaz2
        '
        Me.lbTm_magaz2.AutoSize = True
        Me.lbTm_magaz2.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_magaz2.Location = New System.Drawing.Point(5, 153)
        Me.lbTm_magaz2.Name = "lbTm_magaz2"
        Me.lbTm_magaz2.NTSDbField = ""
        Me.lbTm_magaz2.Size = New System.Drawing.Size(66, 13)
        Me.lbTm_magaz2.TabIndex = 59
        Me.lbTm_magaz2.Text = "Magazzino 2"
        Me.lbTm_magaz2.Tooltip = ""
        Me.lbTm_magaz2.UseMnemonic = False
        '
        'fmStato
        '
        Me.fmStato.AllowDrop = True
        Me.fmStato.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmStato.Appearance.Options.UseBackColor = True
        Me.fmStato.Controls.Add(Me.ckTm_vistato)
        Me.fmStato.Controls.Add(Me.ckTm_flevas)
        Me.fmStato.Controls.Add(Me.ckTm_flbolli)
        Me.fmStato.Controls.Add(Me.ckTm_flspinc)
        Me.fmStato.Controls.Add(Me.ckTm_scorpo)
        Me.fmStato.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmStato.Location = New System.Drawing.Point(6, 268)
        Me.fmStato.Name = "fmStato"
        Me.fmStato.Size = New System.Drawing.Size(352, 92)
        Me.fmStato.TabIndex = 58
        Me.fmStato.Text = "Stato / opzioni"
        '
        'ckTm_vistato
        '
        Me.ckTm_vistato.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_vistato.Location = New System.Drawing.Point(111, 50)
        Me.ckTm_vistato.Name = "ckTm_vistato"
        Me.ckTm_vistato.NTSCheckValue = "S"
        Me.ckTm_vistato.NTSUnCheckValue = "N"
        Me.ckTm_vistato.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_vistato.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_vistato.Properties.AutoHeight = False
        Me.ckTm_vistato.Properties.Caption = "Vistato"
        Me.ckTm_vistato.Size = New System.Drawing.Size(61, 19)
        Me.ckTm_vistato.TabIndex = 6
        '
        'ckTm_flevas
        '
        Me.ckTm_flevas.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_flevas.Enabled = False
        Me.ckTm_flevas.Location = New System.Drawing.Point(10, 50)
        Me.ckTm_flevas.Name = "ckTm_flevas"
        Me.ckTm_flevas.NTSCheckValue = "S"
        Me.ckTm_flevas.NTSUnCheckValue = "N"
        Me.ckTm_flevas.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_flevas.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_flevas.Properties.AutoHeight = False
        Me.ckTm_flevas.Properties.Caption = "Nota Evasa"
        Me.ckTm_flevas.Size = New System.Drawing.Size(85, 19)
        Me.ckTm_flevas.TabIndex = 5
        '
        'ckTm_flbolli
        '
        Me.ckTm_flbolli.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_flbolli.Enabled = False
        Me.ckTm_flbolli.Location = New System.Drawing.Point(231, 25)
        Me.ckTm_flbolli.Name = "ckTm_flbolli"
        Me.ckTm_flbolli.NTSCheckValue = "S"
        Me.ckTm_flbolli.NTSUnCheckValue = "N"
        Me.ckTm_flbolli.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_flbolli.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_flbolli.Properties.AutoHeight = False
        Me.ckTm_flbolli.Properties.Caption = "&Add. &Bolli"
        Me.ckTm_flbolli.Size = New System.Drawing.Size(70, 19)
        Me.ckTm_flbolli.TabIndex = 2
        '
        'ckTm_flspinc
        '
        Me.ckTm_flspinc.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_flspinc.Enabled = False
        Me.ckTm_flspinc.Location = New System.Drawing.Point(111, 25)
        Me.ckTm_flspinc.Name = "ckTm_flspinc"
        Me.ckTm_flspinc.NTSCheckValue = "S"
        Me.ckTm_flspinc.NTSUnCheckValue = "N"
        Me.ckTm_flspinc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_flspinc.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_flspinc.Properties.AutoHeight = False
        Me.ckTm_flspinc.Properties.Caption = "&Add. sp. &Incasso"
        Me.ckTm_flspinc.Size = New System.Drawing.Size(105, 19)
        Me.ckTm_flspinc.TabIndex = 1
        '
        'ckTm_scorpo
        '
        Me.ckTm_scorpo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_scorpo.Enabled = False
        Me.ckTm_scorpo.Location = New System.Drawing.Point(10, 25)
        Me.ckTm_scorpo.Name = "ckTm_scorpo"
        Me.ckTm_scorpo.NTSCheckValue = "S"
        Me.ckTm_scorpo.NTSUnCheckValue = "N"
        Me.ckTm_scorpo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_scorpo.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_scorpo.Properties.AutoHeight = False
        Me.ckTm_scorpo.Properties.Caption = "Scor&poro"
        Me.ckTm_scorpo.Size = New System.Drawing.Size(69, 19)
        Me.ckTm_scorpo.TabIndex = 0
        '
        'edTm_riferim
        '
        Me.edTm_riferim.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edTm_riferim.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_riferim.Location = New System.Drawing.Point(98, 218)
        Me.edTm_riferim.Name = "edTm_riferim"
        Me.edTm_riferim.NTSDbField = ""
        Me.edTm_riferim.NTSForzaVisZoom = False
        Me.edTm_riferim.NTSOldValue = ""
        Me.edTm_riferim.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_riferim.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_riferim.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_riferim.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_riferim.Properties.AutoHeight = False
        Me.edTm_riferim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_riferim.Properties.MaxLength = 65536
        Me.edTm_riferim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_riferim.Size = New System.Drawing.Size(261, 20)
        Me.edTm_riferim.TabIndex = 57
        Me.edTm_riferim.TextStr = ""
        '
        'lbXx_codese
        '
        Me.lbXx_codese.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codese.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codese.Location = New System.Drawing.Point(151, 58)
        Me.lbXx_codese.Name = "lbXx_codese"
        Me.lbXx_codese.NTSDbField = ""
        Me.lbXx_codese.Size = New System.Drawing.Size(207, 20)
        Me.lbXx_codese.TabIndex = 54
        Me.lbXx_codese.Tooltip = ""
        Me.lbXx_codese.UseMnemonic = False
        '
        'lbXx_magaz
        '
        Me.lbXx_magaz.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_magaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_magaz.Location = New System.Drawing.Point(151, 127)
        Me.lbXx_magaz.Name = "lbXx_magaz"
        Me.lbXx_magaz.NTSDbField = ""
        Me.lbXx_magaz.Size = New System.Drawing.Size(208, 20)
        Me.lbXx_magaz.TabIndex = 53
        Me.lbXx_magaz.Tooltip = ""
        Me.lbXx_magaz.UseMnemonic = False
        '
        'edTm_codese
        '
        Me.edTm_codese.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codese.Enabled = False
        Me.edTm_codese.Location = New System.Drawing.Point(98, 58)
        Me.edTm_codese.Name = "edTm_codese"
        Me.edTm_codese.NTSDbField = ""
        Me.edTm_codese.NTSFormat = "0"
        Me.edTm_codese.NTSForzaVisZoom = False
        Me.edTm_codese.NTSOldValue = ""
        Me.edTm_codese.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codese.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codese.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codese.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codese.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codese.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codese.Properties.AutoHeight = False
        Me.edTm_codese.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codese.Properties.MaxLength = 65536
        Me.edTm_codese.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codese.Size = New System.Drawing.Size(52, 20)
        Me.edTm_codese.TabIndex = 52
    End Sub

End Class
