Partial Class FRMVEFDIN_F
    Inherits SytaVan.FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Private Sub InitializeComponentPart4()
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
        Me.edTm_totcoll.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_totcoll.Properties.MaxLength = 65536
        Me.edTm_totcoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_totcoll.Size = New System.Drawing.Size(52, 20)
        Me.edTm_totcoll.TabIndex = 68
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
        Me.edTm_porto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_porto.Properties.MaxLength = 65536
        Me.edTm_porto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_porto.Size = New System.Drawing.Size(52, 20)
        Me.edTm_porto.TabIndex = 65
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
        Me.edTm_vettor2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_vettor2.Properties.MaxLength = 65536
        Me.edTm_vettor2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_vettor2.Size = New System.Drawing.Size(52, 20)
        Me.edTm_vettor2.TabIndex = 60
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
        Me.edTm_coddest2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_coddest2.Properties.MaxLength = 65536
        Me.edTm_coddest2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_coddest2.Size = New System.Drawing.Size(52, 20)
        Me.edTm_coddest2.TabIndex = 57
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
        Me.edTm_codaspe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_codaspe.Properties.MaxLength = 65536
        Me.edTm_codaspe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codaspe.Size = New System.Drawing.Size(52, 20)
        Me.edTm_codaspe.TabIndex = 54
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
        Me.edTm_caustra.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_caustra.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_caustra.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_caustra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_caustra.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_caustra.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_caustra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_caustra.Properties.MaxLength = 65536
        Me.edTm_caustra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_caustra.Size = New System.Drawing.Size(52, 20)
        Me.edTm_caustra.TabIndex = 51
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
        Me.edTm_resto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_resto.Properties.MaxLength = 65536
        Me.edTm_resto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_resto.Size = New System.Drawing.Size(77, 20)
        Me.edTm_resto.TabIndex = 105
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
        Me.edTm_pagato2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_pagato2.Properties.MaxLength = 65536
        Me.edTm_pagato2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_pagato2.Size = New System.Drawing.Size(77, 20)
        Me.edTm_pagato2.TabIndex = 104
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
        Me.edTotalev.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTotalev.Properties.MaxLength = 65536
        Me.edTotalev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTotalev.Size = New System.Drawing.Size(77, 20)
        Me.edTotalev.TabIndex = 97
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
        Me.edTotale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTotale.Properties.MaxLength = 65536
        Me.edTotale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTotale.Size = New System.Drawing.Size(77, 20)
        Me.edTotale.TabIndex = 96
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
        Me.edResiduo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edResiduo.Properties.MaxLength = 65536
        Me.edResiduo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edResiduo.Size = New System.Drawing.Size(77, 20)
        Me.edResiduo.TabIndex = 93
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
        Me.edResiduov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edResiduov.Properties.MaxLength = 65536
        Me.edResiduov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edResiduov.Size = New System.Drawing.Size(77, 20)
        Me.edResiduov.TabIndex = 94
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
        Me.edTm_abbuono.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_abbuono.Properties.MaxLength = 65536
        Me.edTm_abbuono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_abbuono.Size = New System.Drawing.Size(77, 20)
        Me.edTm_abbuono.TabIndex = 90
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
        Me.edTm_pagato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTm_pagato.Properties.MaxLength = 65536
        Me.edTm_pagato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_pagato.Size = New System.Drawing.Size(77, 20)
        Me.edTm_pagato.TabIndex = 87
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
    End Sub
End Class
