Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Paint
Imports DevExpress.Utils.Paint


Partial Public Class FRMVEFDIN
    Inherits FRM__CHIL

#Region " Codice generato da Progettazione Windows Form "

    Private Sub InitializeComponentPart5()
        '
        'edTm_caustra
        '
        Me.edTm_caustra.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_caustra.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_caustra.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_caustra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_caustra.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_caustra.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_caustra.Properties.AutoHeight = False
        Me.edTm_caustra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_caustra.Properties.MaxLength = 65536
        Me.edTm_caustra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_caustra.Size = New System.Drawing.Size(52, 20)
        Me.edTm_caustra.TabIndex = 51
        Me.edTm_caustra.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_caustra.TextInt = 0
        '
        'lbTm_caustra
        '
        Me.lbTm_caustra.AutoSize = True
        Me.lbTm_caustra.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_caustra.Location = New System.Drawing.Point(5, 22)
        Me.lbTm_caustra.Name = "lbTm_caustra"
        Me.lbTm_caustra.NTSDbField = ""
        Me.lbTm_caustra.Size = New System.Drawing.Size(45, 13)
        Me.lbTm_caustra.TabIndex = 50
        Me.lbTm_caustra.Text = "Causale"
        Me.lbTm_caustra.Tooltip = ""
        Me.lbTm_caustra.UseMnemonic = False
        '
        'fmSpese
        '
        Me.fmSpese.AllowDrop = True
        Me.fmSpese.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmSpese.Appearance.Options.UseBackColor = True
        Me.fmSpese.Controls.Add(Me.lbResto)
        Me.fmSpese.Controls.Add(Me.edTm_resto)
        Me.fmSpese.Controls.Add(Me.edTm_pagato2)
        Me.fmSpese.Controls.Add(Me.lbIncassato2)
        Me.fmSpese.Controls.Add(Me.ckTm_flscdb)
        Me.fmSpese.Controls.Add(Me.lbRiga2)
        Me.fmSpese.Controls.Add(Me.lbRiga1)
        Me.fmSpese.Controls.Add(Me.edTotalev)
        Me.fmSpese.Controls.Add(Me.edTotale)
        Me.fmSpese.Controls.Add(Me.lbTotale)
        Me.fmSpese.Controls.Add(Me.edResiduo)
        Me.fmSpese.Controls.Add(Me.lbRimanenza)
        Me.fmSpese.Controls.Add(Me.edResiduov)
        Me.fmSpese.Controls.Add(Me.edTm_abbuono)
        Me.fmSpese.Controls.Add(Me.lbAbbuono)
        Me.fmSpese.Controls.Add(Me.edTm_pagato)
        Me.fmSpese.Controls.Add(Me.lbIncassato)
        Me.fmSpese.Controls.Add(Me.edTm_abbuonov)
        Me.fmSpese.Controls.Add(Me.edTm_totomag)
        Me.fmSpese.Controls.Add(Me.lbOmaggi)
        Me.fmSpese.Controls.Add(Me.lbValuta)
        Me.fmSpese.Controls.Add(Me.edTm_speaccv)
        Me.fmSpese.Controls.Add(Me.edTm_totdoc)
        Me.fmSpese.Controls.Add(Me.edTm_pagatov)
        Me.fmSpese.Controls.Add(Me.lbDocumento)
        Me.fmSpese.Controls.Add(Me.edTm_speimbv)
        Me.fmSpese.Controls.Add(Me.edTotIva)
        Me.fmSpese.Controls.Add(Me.edTm_speincv)
        Me.fmSpese.Controls.Add(Me.lbImposta)
        Me.fmSpese.Controls.Add(Me.edTm_bolliv)
        Me.fmSpese.Controls.Add(Me.edTotImponib)
        Me.fmSpese.Controls.Add(Me.edTm_totomagv)
        Me.fmSpese.Controls.Add(Me.lbImponibile)
        Me.fmSpese.Controls.Add(Me.edTm_totmercev)
        Me.fmSpese.Controls.Add(Me.edTotSpese)
        Me.fmSpese.Controls.Add(Me.edTotSpesev)
        Me.fmSpese.Controls.Add(Me.lbSpese)
        Me.fmSpese.Controls.Add(Me.edTotImponibv)
        Me.fmSpese.Controls.Add(Me.edTm_totmerce)
        Me.fmSpese.Controls.Add(Me.edTm_totdocv)
        Me.fmSpese.Controls.Add(Me.lbNetto)
        Me.fmSpese.Controls.Add(Me.edTotIvav)
        Me.fmSpese.Controls.Add(Me.edTm_bolli)
        Me.fmSpese.Controls.Add(Me.lbBolli)
        Me.fmSpese.Controls.Add(Me.edTm_speinc)
        Me.fmSpese.Controls.Add(Me.lbIncasso)
        Me.fmSpese.Controls.Add(Me.edTm_speimb)
        Me.fmSpese.Controls.Add(Me.lbImballo)
        Me.fmSpese.Controls.Add(Me.lbEur)
        Me.fmSpese.Controls.Add(Me.edTm_speacc)
        Me.fmSpese.Controls.Add(Me.lbTrasporto)
        Me.fmSpese.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmSpese.Location = New System.Drawing.Point(480, 0)
        Me.fmSpese.Name = "fmSpese"
        Me.fmSpese.Size = New System.Drawing.Size(251, 372)
        Me.fmSpese.TabIndex = 0
        Me.fmSpese.Text = "Spese / totali"
        '
        'lbResto
        '
        Me.lbResto.AutoSize = True
        Me.lbResto.BackColor = System.Drawing.Color.Transparent
        Me.lbResto.Location = New System.Drawing.Point(5, 312)
        Me.lbResto.Name = "lbResto"
        Me.lbResto.NTSDbField = ""
        Me.lbResto.Size = New System.Drawing.Size(35, 13)
        Me.lbResto.TabIndex = 106
        Me.lbResto.Text = "Resto"
        Me.lbResto.Tooltip = ""
        Me.lbResto.UseMnemonic = False
        '
        'edTm_resto
        '
        Me.edTm_resto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_resto.Enabled = False
        Me.edTm_resto.Location = New System.Drawing.Point(159, 309)
        Me.edTm_resto.Name = "edTm_resto"
        Me.edTm_resto.NTSDbField = ""
        Me.edTm_resto.NTSFormat = "0"
        Me.edTm_resto.NTSForzaVisZoom = False
        Me.edTm_resto.NTSOldValue = ""
        Me.edTm_resto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_resto.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_resto.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_resto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_resto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_resto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_resto.Properties.AutoHeight = False
        Me.edTm_resto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_resto.Properties.MaxLength = 65536
        Me.edTm_resto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_resto.Size = New System.Drawing.Size(77, 20)
        Me.edTm_resto.TabIndex = 105
        Me.edTm_resto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_resto.TextInt = 0
        '
        'edTm_pagato2
        '
        Me.edTm_pagato2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_pagato2.Enabled = False
        Me.edTm_pagato2.Location = New System.Drawing.Point(159, 289)
        Me.edTm_pagato2.Name = "edTm_pagato2"
        Me.edTm_pagato2.NTSDbField = ""
        Me.edTm_pagato2.NTSFormat = "0"
        Me.edTm_pagato2.NTSForzaVisZoom = False
        Me.edTm_pagato2.NTSOldValue = ""
        Me.edTm_pagato2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_pagato2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_pagato2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_pagato2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_pagato2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_pagato2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_pagato2.Properties.AutoHeight = False
        Me.edTm_pagato2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_pagato2.Properties.MaxLength = 65536
        Me.edTm_pagato2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_pagato2.Size = New System.Drawing.Size(77, 20)
        Me.edTm_pagato2.TabIndex = 104
        Me.edTm_pagato2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_pagato2.TextInt = 0
        '
        'lbIncassato2
        '
        Me.lbIncassato2.AutoSize = True
        Me.lbIncassato2.BackColor = System.Drawing.Color.Transparent
        Me.lbIncassato2.Location = New System.Drawing.Point(5, 292)
        Me.lbIncassato2.Name = "lbIncassato2"
        Me.lbIncassato2.NTSDbField = ""
        Me.lbIncassato2.Size = New System.Drawing.Size(68, 13)
        Me.lbIncassato2.TabIndex = 103
        Me.lbIncassato2.Text = "Inc. contanti"
        Me.lbIncassato2.Tooltip = ""
        Me.lbIncassato2.UseMnemonic = False
        '
        'ckTm_flscdb
        '
        Me.ckTm_flscdb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_flscdb.Enabled = False
        Me.ckTm_flscdb.Location = New System.Drawing.Point(123, 0)
        Me.ckTm_flscdb.Name = "ckTm_flscdb"
        Me.ckTm_flscdb.NTSCheckValue = "S"
        Me.ckTm_flscdb.NTSUnCheckValue = "N"
        Me.ckTm_flscdb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_flscdb.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_flscdb.Properties.AutoHeight = False
        Me.ckTm_flscdb.Properties.Caption = "Sblocca castelletti"
        Me.ckTm_flscdb.Size = New System.Drawing.Size(114, 19)
        Me.ckTm_flscdb.TabIndex = 102
        '
        'lbRiga2
        '
        Me.lbRiga2.BackColor = System.Drawing.Color.Transparent
        Me.lbRiga2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbRiga2.Location = New System.Drawing.Point(77, 244)
        Me.lbRiga2.Name = "lbRiga2"
        Me.lbRiga2.NTSDbField = ""
        Me.lbRiga2.Size = New System.Drawing.Size(160, 1)
        Me.lbRiga2.TabIndex = 101
        Me.lbRiga2.Tooltip = ""
        Me.lbRiga2.UseMnemonic = False
        '
        'lbRiga1
        '
        Me.lbRiga1.BackColor = System.Drawing.Color.Transparent
        Me.lbRiga1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbRiga1.Location = New System.Drawing.Point(77, 115)
        Me.lbRiga1.Name = "lbRiga1"
        Me.lbRiga1.NTSDbField = ""
        Me.lbRiga1.Size = New System.Drawing.Size(160, 1)
        Me.lbRiga1.TabIndex = 100
        Me.lbRiga1.Tooltip = ""
        Me.lbRiga1.UseMnemonic = False
        '
        'edTotalev
        '
        Me.edTotalev.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTotalev.Enabled = False
        Me.edTotalev.Location = New System.Drawing.Point(77, 249)
        Me.edTotalev.Name = "edTotalev"
        Me.edTotalev.NTSDbField = ""
        Me.edTotalev.NTSFormat = "0"
        Me.edTotalev.NTSForzaVisZoom = False
        Me.edTotalev.NTSOldValue = ""
        Me.edTotalev.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTotalev.Properties.Appearance.Options.UseBackColor = True
        Me.edTotalev.Properties.Appearance.Options.UseTextOptions = True
        Me.edTotalev.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTotalev.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTotalev.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTotalev.Properties.AutoHeight = False
        Me.edTotalev.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTotalev.Properties.MaxLength = 65536
        Me.edTotalev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTotalev.Size = New System.Drawing.Size(77, 20)
        Me.edTotalev.TabIndex = 97
        Me.edTotalev.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTotalev.TextInt = 0
        '
        'edTotale
        '
        Me.edTotale.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTotale.Enabled = False
        Me.edTotale.Location = New System.Drawing.Point(159, 249)
        Me.edTotale.Name = "edTotale"
        Me.edTotale.NTSDbField = ""
        Me.edTotale.NTSFormat = "0"
        Me.edTotale.NTSForzaVisZoom = False
        Me.edTotale.NTSOldValue = ""
        Me.edTotale.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTotale.Properties.Appearance.Options.UseBackColor = True
        Me.edTotale.Properties.Appearance.Options.UseTextOptions = True
        Me.edTotale.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTotale.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTotale.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTotale.Properties.AutoHeight = False
        Me.edTotale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTotale.Properties.MaxLength = 65536
        Me.edTotale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTotale.Size = New System.Drawing.Size(77, 20)
        Me.edTotale.TabIndex = 96
        Me.edTotale.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTotale.TextInt = 0
        '
        'lbTotale
        '
        Me.lbTotale.AutoSize = True
        Me.lbTotale.BackColor = System.Drawing.Color.Transparent
        Me.lbTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTotale.Location = New System.Drawing.Point(5, 252)
        Me.lbTotale.Name = "lbTotale"
        Me.lbTotale.NTSDbField = ""
        Me.lbTotale.Size = New System.Drawing.Size(43, 13)
        Me.lbTotale.TabIndex = 95
        Me.lbTotale.Text = "Totale"
        Me.lbTotale.Tooltip = ""
        Me.lbTotale.UseMnemonic = False
        '
        'edResiduo
        '
        Me.edResiduo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edResiduo.Enabled = False
        Me.edResiduo.Location = New System.Drawing.Point(159, 349)
        Me.edResiduo.Name = "edResiduo"
        Me.edResiduo.NTSDbField = ""
        Me.edResiduo.NTSFormat = "0"
        Me.edResiduo.NTSForzaVisZoom = False
        Me.edResiduo.NTSOldValue = ""
        Me.edResiduo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edResiduo.Properties.Appearance.Options.UseBackColor = True
        Me.edResiduo.Properties.Appearance.Options.UseTextOptions = True
        Me.edResiduo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edResiduo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edResiduo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edResiduo.Properties.AutoHeight = False
        Me.edResiduo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edResiduo.Properties.MaxLength = 65536
        Me.edResiduo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edResiduo.Size = New System.Drawing.Size(77, 20)
        Me.edResiduo.TabIndex = 93
        Me.edResiduo.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edResiduo.TextInt = 0
        '
        'lbRimanenza
        '
        Me.lbRimanenza.AutoSize = True
        Me.lbRimanenza.BackColor = System.Drawing.Color.Transparent
        Me.lbRimanenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRimanenza.Location = New System.Drawing.Point(5, 351)
        Me.lbRimanenza.Name = "lbRimanenza"
        Me.lbRimanenza.NTSDbField = ""
        Me.lbRimanenza.Size = New System.Drawing.Size(69, 13)
        Me.lbRimanenza.TabIndex = 92
        Me.lbRimanenza.Text = "Rimanenza"
        Me.lbRimanenza.Tooltip = ""
        Me.lbRimanenza.UseMnemonic = False
        '
        'edResiduov
        '
        Me.edResiduov.Cursor = System.Windows.Forms.Cursors.Default
        Me.edResiduov.Enabled = False
        Me.edResiduov.Location = New System.Drawing.Point(77, 349)
        Me.edResiduov.Name = "edResiduov"
        Me.edResiduov.NTSDbField = ""
        Me.edResiduov.NTSFormat = "0"
        Me.edResiduov.NTSForzaVisZoom = False
        Me.edResiduov.NTSOldValue = ""
        Me.edResiduov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edResiduov.Properties.Appearance.Options.UseBackColor = True
        Me.edResiduov.Properties.Appearance.Options.UseTextOptions = True
        Me.edResiduov.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edResiduov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edResiduov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edResiduov.Properties.AutoHeight = False
        Me.edResiduov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edResiduov.Properties.MaxLength = 65536
        Me.edResiduov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edResiduov.Size = New System.Drawing.Size(77, 20)
        Me.edResiduov.TabIndex = 94
        Me.edResiduov.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edResiduov.TextInt = 0
        '
        'edTm_abbuono
        '
        Me.edTm_abbuono.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_abbuono.Enabled = False
        Me.edTm_abbuono.Location = New System.Drawing.Point(159, 329)
        Me.edTm_abbuono.Name = "edTm_abbuono"
        Me.edTm_abbuono.NTSDbField = ""
        Me.edTm_abbuono.NTSFormat = "0"
        Me.edTm_abbuono.NTSForzaVisZoom = False
        Me.edTm_abbuono.NTSOldValue = ""
        Me.edTm_abbuono.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_abbuono.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_abbuono.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_abbuono.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_abbuono.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_abbuono.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_abbuono.Properties.AutoHeight = False
        Me.edTm_abbuono.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_abbuono.Properties.MaxLength = 65536
        Me.edTm_abbuono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_abbuono.Size = New System.Drawing.Size(77, 20)
        Me.edTm_abbuono.TabIndex = 90
        Me.edTm_abbuono.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_abbuono.TextInt = 0
        '
        'lbAbbuono
        '
        Me.lbAbbuono.AutoSize = True
        Me.lbAbbuono.BackColor = System.Drawing.Color.Transparent
        Me.lbAbbuono.Location = New System.Drawing.Point(5, 332)
        Me.lbAbbuono.Name = "lbAbbuono"
        Me.lbAbbuono.NTSDbField = ""
        Me.lbAbbuono.Size = New System.Drawing.Size(50, 13)
        Me.lbAbbuono.TabIndex = 89
        Me.lbAbbuono.Text = "Abbuono"
        Me.lbAbbuono.Tooltip = ""
        Me.lbAbbuono.UseMnemonic = False
        '
        'edTm_pagato
        '
        Me.edTm_pagato.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_pagato.Enabled = False
        Me.edTm_pagato.Location = New System.Drawing.Point(159, 269)
        Me.edTm_pagato.Name = "edTm_pagato"
        Me.edTm_pagato.NTSDbField = ""
        Me.edTm_pagato.NTSFormat = "0"
        Me.edTm_pagato.NTSForzaVisZoom = False
        Me.edTm_pagato.NTSOldValue = ""
        Me.edTm_pagato.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_pagato.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_pagato.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_pagato.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_pagato.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_pagato.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_pagato.Properties.AutoHeight = False
        Me.edTm_pagato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_pagato.Properties.MaxLength = 65536
        Me.edTm_pagato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_pagato.Size = New System.Drawing.Size(77, 20)
        Me.edTm_pagato.TabIndex = 87
        Me.edTm_pagato.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_pagato.TextInt = 0
        '
        'lbIncassato
        '
        Me.lbIncassato.AutoSize = True
        Me.lbIncassato.BackColor = System.Drawing.Color.Transparent
        Me.lbIncassato.Location = New System.Drawing.Point(5, 272)
        Me.lbIncassato.Name = "lbIncassato"
        Me.lbIncassato.NTSDbField = ""
        Me.lbIncassato.Size = New System.Drawing.Size(54, 13)
        Me.lbIncassato.TabIndex = 86
        Me.lbIncassato.Text = "Incassato"
        Me.lbIncassato.Tooltip = ""
        Me.lbIncassato.UseMnemonic = False
        '
        'edTm_abbuonov
        '
        Me.edTm_abbuonov.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_abbuonov.Enabled = False
        Me.edTm_abbuonov.Location = New System.Drawing.Point(77, 329)
        Me.edTm_abbuonov.Name = "edTm_abbuonov"
        Me.edTm_abbuonov.NTSDbField = ""
        Me.edTm_abbuonov.NTSFormat = "0"
        Me.edTm_abbuonov.NTSForzaVisZoom = False
        Me.edTm_abbuonov.NTSOldValue = ""
        Me.edTm_abbuonov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_abbuonov.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_abbuonov.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_abbuonov.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_abbuonov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_abbuonov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_abbuonov.Properties.AutoHeight = False
        Me.edTm_abbuonov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_abbuonov.Properties.MaxLength = 65536
        Me.edTm_abbuonov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_abbuonov.Size = New System.Drawing.Size(77, 20)
        Me.edTm_abbuonov.TabIndex = 91
        Me.edTm_abbuonov.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_abbuonov.TextInt = 0
        '
        'edTm_totomag
        '
        Me.edTm_totomag.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_totomag.Enabled = False
        Me.edTm_totomag.Location = New System.Drawing.Point(159, 220)
        Me.edTm_totomag.Name = "edTm_totomag"
        Me.edTm_totomag.NTSDbField = ""
        Me.edTm_totomag.NTSFormat = "0"
        Me.edTm_totomag.NTSForzaVisZoom = False
        Me.edTm_totomag.NTSOldValue = ""
        Me.edTm_totomag.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_totomag.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_totomag.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_totomag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_totomag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_totomag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_totomag.Properties.AutoHeight = False
        Me.edTm_totomag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_totomag.Properties.MaxLength = 65536
        Me.edTm_totomag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_totomag.Size = New System.Drawing.Size(77, 20)
        Me.edTm_totomag.TabIndex = 84
        Me.edTm_totomag.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_totomag.TextInt = 0
        '
        'lbOmaggi
        '
        Me.lbOmaggi.AutoSize = True
        Me.lbOmaggi.BackColor = System.Drawing.Color.Transparent
        Me.lbOmaggi.Location = New System.Drawing.Point(5, 223)
        Me.lbOmaggi.Name = "lbOmaggi"
        Me.lbOmaggi.NTSDbField = ""
        Me.lbOmaggi.Size = New System.Drawing.Size(43, 13)
        Me.lbOmaggi.TabIndex = 83
        Me.lbOmaggi.Text = "Omaggi"
        Me.lbOmaggi.Tooltip = ""
        Me.lbOmaggi.UseMnemonic = False
        '
        'lbValuta
        '
        Me.lbValuta.AutoSize = True
        Me.lbValuta.BackColor = System.Drawing.Color.Transparent
        Me.lbValuta.Location = New System.Drawing.Point(101, 19)
        Me.lbValuta.Name = "lbValuta"
        Me.lbValuta.NTSDbField = ""
        Me.lbValuta.Size = New System.Drawing.Size(37, 13)
        Me.lbValuta.TabIndex = 57
        Me.lbValuta.Text = "Valuta"
        Me.lbValuta.Tooltip = ""
        Me.lbValuta.UseMnemonic = False
        '
        'edTm_speaccv
        '
        Me.edTm_speaccv.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_speaccv.Enabled = False
        Me.edTm_speaccv.Location = New System.Drawing.Point(77, 32)
        Me.edTm_speaccv.Name = "edTm_speaccv"
        Me.edTm_speaccv.NTSDbField = ""
        Me.edTm_speaccv.NTSFormat = "0"
        Me.edTm_speaccv.NTSForzaVisZoom = False
        Me.edTm_speaccv.NTSOldValue = ""
        Me.edTm_speaccv.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_speaccv.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_speaccv.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_speaccv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_speaccv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_speaccv.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_speaccv.Properties.AutoHeight = False
        Me.edTm_speaccv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_speaccv.Properties.MaxLength = 65536
        Me.edTm_speaccv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_speaccv.Size = New System.Drawing.Size(77, 20)
        Me.edTm_speaccv.TabIndex = 58
        Me.edTm_speaccv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_speaccv.TextInt = 0
        '
        'edTm_totdoc
        '
        Me.edTm_totdoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_totdoc.Enabled = False
        Me.edTm_totdoc.Location = New System.Drawing.Point(159, 200)
        Me.edTm_totdoc.Name = "edTm_totdoc"
        Me.edTm_totdoc.NTSDbField = ""
        Me.edTm_totdoc.NTSFormat = "0"
        Me.edTm_totdoc.NTSForzaVisZoom = False
        Me.edTm_totdoc.NTSOldValue = ""
        Me.edTm_totdoc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_totdoc.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_totdoc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_totdoc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_totdoc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_totdoc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_totdoc.Properties.AutoHeight = False
        Me.edTm_totdoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_totdoc.Properties.MaxLength = 65536
        Me.edTm_totdoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_totdoc.Size = New System.Drawing.Size(77, 20)
        Me.edTm_totdoc.TabIndex = 81
        Me.edTm_totdoc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_totdoc.TextInt = 0
        '
        'edTm_pagatov
        '
        Me.edTm_pagatov.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_pagatov.Enabled = False
        Me.edTm_pagatov.Location = New System.Drawing.Point(77, 269)
        Me.edTm_pagatov.Name = "edTm_pagatov"
        Me.edTm_pagatov.NTSDbField = ""
        Me.edTm_pagatov.NTSFormat = "0"
        Me.edTm_pagatov.NTSForzaVisZoom = False
        Me.edTm_pagatov.NTSOldValue = ""
        Me.edTm_pagatov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_pagatov.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_pagatov.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_pagatov.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_pagatov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_pagatov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_pagatov.Properties.AutoHeight = False
        Me.edTm_pagatov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_pagatov.Properties.MaxLength = 65536
        Me.edTm_pagatov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_pagatov.Size = New System.Drawing.Size(77, 20)
        Me.edTm_pagatov.TabIndex = 88
        Me.edTm_pagatov.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_pagatov.TextInt = 0
        '
        'lbDocumento
        '
        Me.lbDocumento.AutoSize = True
        Me.lbDocumento.BackColor = System.Drawing.Color.Transparent
        Me.lbDocumento.Location = New System.Drawing.Point(5, 203)
        Me.lbDocumento.Name = "lbDocumento"
        Me.lbDocumento.NTSDbField = ""
        Me.lbDocumento.Size = New System.Drawing.Size(61, 13)
        Me.lbDocumento.TabIndex = 80
        Me.lbDocumento.Text = "Documento"
        Me.lbDocumento.Tooltip = ""
        Me.lbDocumento.UseMnemonic = False
        '
        'edTm_speimbv
        '
        Me.edTm_speimbv.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_speimbv.Enabled = False
        Me.edTm_speimbv.Location = New System.Drawing.Point(77, 52)
        Me.edTm_speimbv.Name = "edTm_speimbv"
        Me.edTm_speimbv.NTSDbField = ""
        Me.edTm_speimbv.NTSFormat = "0"
        Me.edTm_speimbv.NTSForzaVisZoom = False
        Me.edTm_speimbv.NTSOldValue = ""
        Me.edTm_speimbv.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_speimbv.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_speimbv.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_speimbv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_speimbv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_speimbv.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_speimbv.Properties.AutoHeight = False
    End Sub

#End Region


End Class
