Imports System.Data.OleDb
Imports SytaVan.CLN__STD

Partial Public Class FRMVEFDIN
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart4()
        Me.edTm_totprov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_totprov.Properties.MaxLength = 65536
        Me.edTm_totprov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_totprov.Size = New System.Drawing.Size(77, 20)
        Me.edTm_totprov.TabIndex = 55
        Me.edTm_totprov.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_totprov.TextInt = 0
        '
        'lbTm_totprov
        '
        lbTm_totprov.AutoSize = True
        lbTm_totprov.BackColor = System.Drawing.Color.Transparent
        lbTm_totprov.Location = New System.Drawing.Point(242, 25)
        lbTm_totprov.Name = "lbTm_totprov"
        lbTm_totprov.NTSDbField = ""
        lbTm_totprov.Size = New System.Drawing.Size(76, 13)
        lbTm_totprov.TabIndex = 54
        lbTm_totprov.Text = "Provv. agente"
        lbTm_totprov.Tooltip = ""
        lbTm_totprov.UseMnemonic = False
        '
        'edTm_impprov
        '
        Me.edTm_impprov.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.edTm_impprov.Properties.AutoHeight = False
        Me.edTm_impprov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_impprov.Properties.MaxLength = 65536
        Me.edTm_impprov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impprov.Size = New System.Drawing.Size(81, 20)
        Me.edTm_impprov.TabIndex = 53
        Me.edTm_impprov.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_impprov.TextInt = 0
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
        Me.edTm_datpar.Properties.AutoHeight = False
        Me.edTm_datpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_datpar.Properties.MaxLength = 65536
        Me.edTm_datpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datpar.Size = New System.Drawing.Size(90, 20)
        Me.edTm_datpar.TabIndex = 73
        Me.edTm_datpar.TextData = New Date(1900, 1, 1, 0, 0, 0, 0)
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
        Me.edTm_numpar.Properties.AutoHeight = False
        Me.edTm_numpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_numpar.Properties.MaxLength = 65536
        Me.edTm_numpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_numpar.Size = New System.Drawing.Size(90, 20)
        Me.edTm_numpar.TabIndex = 72
        Me.edTm_numpar.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_numpar.TextInt = 0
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
        Me.edTm_alfpar.Properties.AutoHeight = False
        Me.edTm_alfpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_alfpar.Properties.MaxLength = 65536
        Me.edTm_alfpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_alfpar.Size = New System.Drawing.Size(45, 20)
        Me.edTm_alfpar.TabIndex = 70
        Me.edTm_alfpar.TextStr = ""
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
        Me.edTm_annpar.Properties.AutoHeight = False
        Me.edTm_annpar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_annpar.Properties.MaxLength = 65536
        Me.edTm_annpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_annpar.Size = New System.Drawing.Size(42, 20)
        Me.edTm_annpar.TabIndex = 43
        Me.edTm_annpar.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_annpar.TextInt = 0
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
        Me.edTotQuant.Properties.AutoHeight = False
        Me.edTotQuant.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTotQuant.Properties.MaxLength = 65536
        Me.edTotQuant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTotQuant.Size = New System.Drawing.Size(72, 20)
        Me.edTotQuant.TabIndex = 75
        Me.edTotQuant.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTotQuant.TextInt = 0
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
        Me.edTm_aspetto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_aspetto.Location = New System.Drawing.Point(150, 41)
        Me.edTm_aspetto.Name = "edTm_aspetto"
        Me.edTm_aspetto.NTSDbField = ""
        Me.edTm_aspetto.NTSForzaVisZoom = False
        Me.edTm_aspetto.NTSOldValue = ""
        Me.edTm_aspetto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_aspetto.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_aspetto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_aspetto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_aspetto.Properties.AutoHeight = False
        Me.edTm_aspetto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_aspetto.Properties.MaxLength = 65536
        Me.edTm_aspetto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_aspetto.Size = New System.Drawing.Size(252, 20)
        Me.edTm_aspetto.TabIndex = 72
        Me.edTm_aspetto.TextStr = ""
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
        Me.edTm_pesonetto.Properties.AutoHeight = False
        Me.edTm_pesonetto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_pesonetto.Properties.MaxLength = 65536
        Me.edTm_pesonetto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_pesonetto.Size = New System.Drawing.Size(60, 20)
        Me.edTm_pesonetto.TabIndex = 71
        Me.edTm_pesonetto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_pesonetto.TextInt = 0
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
        Me.edTm_peso.Properties.AutoHeight = False
        Me.edTm_peso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_peso.Properties.MaxLength = 65536
        Me.edTm_peso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_peso.Size = New System.Drawing.Size(60, 20)
        Me.edTm_peso.TabIndex = 69
        Me.edTm_peso.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_peso.TextInt = 0
        '
        'edTm_totcoll
        '
        Me.edTm_totcoll.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_totcoll.Enabled = False
        Me.edTm_totcoll.Location = New System.Drawing.Point(96, 153)
        Me.edTm_totcoll.Name = "edTm_totcoll"
        Me.edTm_totcoll.NTSDbField = ""
        Me.edTm_totcoll.NTSFormat = "0"
        Me.edTm_totcoll.NTSForzaVisZoom = False
        Me.edTm_totcoll.NTSOldValue = ""
        Me.edTm_totcoll.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_totcoll.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_totcoll.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_totcoll.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_totcoll.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_totcoll.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_totcoll.Properties.AutoHeight = False
        Me.edTm_totcoll.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_totcoll.Properties.MaxLength = 65536
        Me.edTm_totcoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_totcoll.Size = New System.Drawing.Size(52, 20)
        Me.edTm_totcoll.TabIndex = 68
        Me.edTm_totcoll.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_totcoll.TextInt = 0
        '
        'lbTm_totcoll
        '
        Me.lbTm_totcoll.AutoSize = True
        Me.lbTm_totcoll.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_totcoll.Location = New System.Drawing.Point(5, 156)
        Me.lbTm_totcoll.Name = "lbTm_totcoll"
        Me.lbTm_totcoll.NTSDbField = ""
        Me.lbTm_totcoll.Size = New System.Drawing.Size(63, 13)
        Me.lbTm_totcoll.TabIndex = 67
        Me.lbTm_totcoll.Text = "Tot colli/qtà"
        Me.lbTm_totcoll.Tooltip = ""
        Me.lbTm_totcoll.UseMnemonic = False
        '
        'lbXx_porto
        '
        Me.lbXx_porto.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_porto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_porto.Location = New System.Drawing.Point(149, 132)
        Me.lbXx_porto.Name = "lbXx_porto"
        Me.lbXx_porto.NTSDbField = ""
        Me.lbXx_porto.Size = New System.Drawing.Size(253, 20)
        Me.lbXx_porto.TabIndex = 66
        Me.lbXx_porto.Tooltip = ""
        Me.lbXx_porto.UseMnemonic = False
        '
        'edTm_porto
        '
        Me.edTm_porto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_porto.Location = New System.Drawing.Point(96, 132)
        Me.edTm_porto.Name = "edTm_porto"
        Me.edTm_porto.NTSDbField = ""
        Me.edTm_porto.NTSForzaVisZoom = False
        Me.edTm_porto.NTSOldValue = ""
        Me.edTm_porto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_porto.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_porto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_porto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_porto.Properties.AutoHeight = False
        Me.edTm_porto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_porto.Properties.MaxLength = 65536
        Me.edTm_porto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_porto.Size = New System.Drawing.Size(52, 20)
        Me.edTm_porto.TabIndex = 65
        Me.edTm_porto.TextStr = ""
        '
        'lbTm_porto
        '
        Me.lbTm_porto.AutoSize = True
        Me.lbTm_porto.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_porto.Location = New System.Drawing.Point(5, 135)
        Me.lbTm_porto.Name = "lbTm_porto"
        Me.lbTm_porto.NTSDbField = ""
        Me.lbTm_porto.Size = New System.Drawing.Size(33, 13)
        Me.lbTm_porto.TabIndex = 64
        Me.lbTm_porto.Text = "Porto"
        Me.lbTm_porto.Tooltip = ""
        Me.lbTm_porto.UseMnemonic = False
        '
        'cbTm_acuradi
        '
        Me.cbTm_acuradi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_acuradi.DataSource = Nothing
        Me.cbTm_acuradi.DisplayMember = ""
        Me.cbTm_acuradi.Location = New System.Drawing.Point(96, 63)
        Me.cbTm_acuradi.Name = "cbTm_acuradi"
        Me.cbTm_acuradi.NTSDbField = ""
        Me.cbTm_acuradi.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbTm_acuradi.Properties.Appearance.Options.UseBackColor = True
        Me.cbTm_acuradi.Properties.AutoHeight = False
        Me.cbTm_acuradi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_acuradi.Properties.DropDownRows = 30
        Me.cbTm_acuradi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_acuradi.SelectedValue = ""
        Me.cbTm_acuradi.Size = New System.Drawing.Size(306, 20)
        Me.cbTm_acuradi.TabIndex = 63
        Me.cbTm_acuradi.ValueMember = ""
        '
        'lbXx_vettor2
        '
        Me.lbXx_vettor2.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_vettor2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_vettor2.Location = New System.Drawing.Point(149, 110)
        Me.lbXx_vettor2.Name = "lbXx_vettor2"
        Me.lbXx_vettor2.NTSDbField = ""
        Me.lbXx_vettor2.Size = New System.Drawing.Size(253, 20)
        Me.lbXx_vettor2.TabIndex = 61
        Me.lbXx_vettor2.Tooltip = ""
        Me.lbXx_vettor2.UseMnemonic = False
        '
        'edTm_vettor2
        '
        Me.edTm_vettor2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_vettor2.Location = New System.Drawing.Point(96, 110)
        Me.edTm_vettor2.Name = "edTm_vettor2"
        Me.edTm_vettor2.NTSDbField = ""
        Me.edTm_vettor2.NTSFormat = "0"
        Me.edTm_vettor2.NTSForzaVisZoom = False
        Me.edTm_vettor2.NTSOldValue = ""
        Me.edTm_vettor2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_vettor2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_vettor2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_vettor2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_vettor2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_vettor2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_vettor2.Properties.AutoHeight = False
        Me.edTm_vettor2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_vettor2.Properties.MaxLength = 65536
        Me.edTm_vettor2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_vettor2.Size = New System.Drawing.Size(52, 20)
        Me.edTm_vettor2.TabIndex = 60
        Me.edTm_vettor2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_vettor2.TextInt = 0
        '
        'lbTm_vettor2
        '
        Me.lbTm_vettor2.AutoSize = True
        Me.lbTm_vettor2.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_vettor2.Location = New System.Drawing.Point(5, 113)
        Me.lbTm_vettor2.Name = "lbTm_vettor2"
        Me.lbTm_vettor2.NTSDbField = ""
        Me.lbTm_vettor2.Size = New System.Drawing.Size(52, 13)
        Me.lbTm_vettor2.TabIndex = 59
        Me.lbTm_vettor2.Text = "Vettore 2"
        Me.lbTm_vettor2.Tooltip = ""
        Me.lbTm_vettor2.UseMnemonic = False
        '
        'lbXx_coddest2
        '
        Me.lbXx_coddest2.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_coddest2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_coddest2.Location = New System.Drawing.Point(149, 87)
        Me.lbXx_coddest2.Name = "lbXx_coddest2"
        Me.lbXx_coddest2.NTSDbField = ""
        Me.lbXx_coddest2.Size = New System.Drawing.Size(253, 20)
        Me.lbXx_coddest2.TabIndex = 58
        Me.lbXx_coddest2.Tooltip = ""
        Me.lbXx_coddest2.UseMnemonic = False
        '
        'edTm_coddest2
        '
        Me.edTm_coddest2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_coddest2.Location = New System.Drawing.Point(96, 87)
        Me.edTm_coddest2.Name = "edTm_coddest2"
        Me.edTm_coddest2.NTSDbField = ""
        Me.edTm_coddest2.NTSFormat = "0"
        Me.edTm_coddest2.NTSForzaVisZoom = False
        Me.edTm_coddest2.NTSOldValue = ""
        Me.edTm_coddest2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_coddest2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_coddest2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_coddest2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_coddest2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_coddest2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_coddest2.Properties.AutoHeight = False
        Me.edTm_coddest2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_coddest2.Properties.MaxLength = 65536
        Me.edTm_coddest2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_coddest2.Size = New System.Drawing.Size(52, 20)
        Me.edTm_coddest2.TabIndex = 57
        Me.edTm_coddest2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_coddest2.TextInt = 0
        '
        'lbTm_coddest2
        '
        Me.lbTm_coddest2.AutoSize = True
        Me.lbTm_coddest2.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_coddest2.Location = New System.Drawing.Point(5, 90)
        Me.lbTm_coddest2.Name = "lbTm_coddest2"
        Me.lbTm_coddest2.NTSDbField = ""
        Me.lbTm_coddest2.Size = New System.Drawing.Size(88, 13)
        Me.lbTm_coddest2.TabIndex = 56
        Me.lbTm_coddest2.Text = "Destin. diversa 2"
        Me.lbTm_coddest2.Tooltip = ""
        Me.lbTm_coddest2.UseMnemonic = False
        '
        'edTm_codaspe
        '
        Me.edTm_codaspe.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codaspe.Location = New System.Drawing.Point(96, 41)
        Me.edTm_codaspe.Name = "edTm_codaspe"
        Me.edTm_codaspe.NTSDbField = ""
        Me.edTm_codaspe.NTSFormat = "0"
        Me.edTm_codaspe.NTSForzaVisZoom = False
        Me.edTm_codaspe.NTSOldValue = ""
        Me.edTm_codaspe.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codaspe.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codaspe.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codaspe.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codaspe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codaspe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codaspe.Properties.AutoHeight = False
        Me.edTm_codaspe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_codaspe.Properties.MaxLength = 65536
        Me.edTm_codaspe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codaspe.Size = New System.Drawing.Size(52, 20)
        Me.edTm_codaspe.TabIndex = 54
        Me.edTm_codaspe.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codaspe.TextInt = 0
        '
        'lbTm_codaspe
        '
        Me.lbTm_codaspe.AutoSize = True
        Me.lbTm_codaspe.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codaspe.Location = New System.Drawing.Point(5, 44)
        Me.lbTm_codaspe.Name = "lbTm_codaspe"
        Me.lbTm_codaspe.NTSDbField = ""
        Me.lbTm_codaspe.Size = New System.Drawing.Size(85, 13)
        Me.lbTm_codaspe.TabIndex = 53
        Me.lbTm_codaspe.Text = "Aspetto dei beni"
        Me.lbTm_codaspe.Tooltip = ""
        Me.lbTm_codaspe.UseMnemonic = False
        '
        'lbXx_caustra
        '
        Me.lbXx_caustra.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caustra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caustra.Location = New System.Drawing.Point(149, 19)
        Me.lbXx_caustra.Name = "lbXx_caustra"
        Me.lbXx_caustra.NTSDbField = ""
        Me.lbXx_caustra.Size = New System.Drawing.Size(253, 20)
        Me.lbXx_caustra.TabIndex = 52
        Me.lbXx_caustra.Tooltip = ""
        Me.lbXx_caustra.UseMnemonic = False
        '
        'edTm_caustra
        '
        Me.edTm_caustra.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_caustra.Location = New System.Drawing.Point(96, 19)
        Me.edTm_caustra.Name = "edTm_caustra"
        Me.edTm_caustra.NTSDbField = ""
        Me.edTm_caustra.NTSFormat = "0"
        Me.edTm_caustra.NTSForzaVisZoom = False
        Me.edTm_caustra.NTSOldValue = ""
    End Sub

End Class
