Imports SytaVan.CLN__STD

Partial Class FRMVEFDIN
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart6()


        edTm_speimbv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_speimbv.Properties.MaxLength = 65536
        edTm_speimbv.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_speimbv.Size = New System.Drawing.Size(77, 20)
        edTm_speimbv.TabIndex = 61
        edTm_speimbv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_speimbv.TextInt = 0

        '
        'edTotIva
        '
        edTotIva.Cursor = System.Windows.Forms.Cursors.Default
        edTotIva.Enabled = False
        edTotIva.Location = New System.Drawing.Point(159, 180)
        edTotIva.Name = "edTotIva"
        edTotIva.NTSDbField = ""
        edTotIva.NTSFormat = "0"
        edTotIva.NTSForzaVisZoom = False
        edTotIva.NTSOldValue = ""
        edTotIva.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTotIva.Properties.Appearance.Options.UseBackColor = True
        edTotIva.Properties.Appearance.Options.UseTextOptions = True
        edTotIva.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTotIva.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTotIva.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTotIva.Properties.AutoHeight = False
        edTotIva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTotIva.Properties.MaxLength = 65536
        edTotIva.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTotIva.Size = New System.Drawing.Size(77, 20)
        edTotIva.TabIndex = 78
        edTotIva.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTotIva.TextInt = 0

        '
        'edTm_speincv
        '
        edTm_speincv.Cursor = System.Windows.Forms.Cursors.Default
        edTm_speincv.Enabled = False
        edTm_speincv.Location = New System.Drawing.Point(77, 72)
        edTm_speincv.Name = "edTm_speincv"
        edTm_speincv.NTSDbField = ""
        edTm_speincv.NTSFormat = "0"
        edTm_speincv.NTSForzaVisZoom = False
        edTm_speincv.NTSOldValue = ""
        edTm_speincv.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_speincv.Properties.Appearance.Options.UseBackColor = True
        edTm_speincv.Properties.Appearance.Options.UseTextOptions = True
        edTm_speincv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_speincv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_speincv.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_speincv.Properties.AutoHeight = False
        edTm_speincv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_speincv.Properties.MaxLength = 65536
        edTm_speincv.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_speincv.Size = New System.Drawing.Size(77, 20)
        edTm_speincv.TabIndex = 64
        edTm_speincv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_speincv.TextInt = 0

        '
        'lbImposta
        '
        lbImposta.AutoSize = True
        lbImposta.BackColor = System.Drawing.Color.Transparent
        lbImposta.Location = New System.Drawing.Point(5, 183)
        lbImposta.Name = "lbImposta"
        lbImposta.NTSDbField = ""
        lbImposta.Size = New System.Drawing.Size(46, 13)
        lbImposta.TabIndex = 77
        lbImposta.Text = "Imposta"
        lbImposta.Tooltip = ""
        lbImposta.UseMnemonic = False

        '
        'edTm_bolliv
        '
        edTm_bolliv.Cursor = System.Windows.Forms.Cursors.Default
        edTm_bolliv.Enabled = False
        edTm_bolliv.Location = New System.Drawing.Point(77, 92)
        edTm_bolliv.Name = "edTm_bolliv"
        edTm_bolliv.NTSDbField = ""
        edTm_bolliv.NTSFormat = "0"
        edTm_bolliv.NTSForzaVisZoom = False
        edTm_bolliv.NTSOldValue = ""
        edTm_bolliv.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_bolliv.Properties.Appearance.Options.UseBackColor = True
        edTm_bolliv.Properties.Appearance.Options.UseTextOptions = True
        edTm_bolliv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_bolliv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_bolliv.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_bolliv.Properties.AutoHeight = False
        edTm_bolliv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_bolliv.Properties.MaxLength = 65536
        edTm_bolliv.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_bolliv.Size = New System.Drawing.Size(77, 20)
        edTm_bolliv.TabIndex = 67
        edTm_bolliv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_bolliv.TextInt = 0

        '
        'edTotImponib
        '
        edTotImponib.Cursor = System.Windows.Forms.Cursors.Default
        edTotImponib.Enabled = False
        edTotImponib.Location = New System.Drawing.Point(159, 160)
        edTotImponib.Name = "edTotImponib"
        edTotImponib.NTSDbField = ""
        edTotImponib.NTSFormat = "0"
        edTotImponib.NTSForzaVisZoom = False
        edTotImponib.NTSOldValue = ""
        edTotImponib.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTotImponib.Properties.Appearance.Options.UseBackColor = True
        edTotImponib.Properties.Appearance.Options.UseTextOptions = True
        edTotImponib.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTotImponib.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTotImponib.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTotImponib.Properties.AutoHeight = False
        edTotImponib.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTotImponib.Properties.MaxLength = 65536
        edTotImponib.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTotImponib.Size = New System.Drawing.Size(77, 20)
        edTotImponib.TabIndex = 75
        edTotImponib.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTotImponib.TextInt = 0

        '
        'edTm_totomagv
        '
        edTm_totomagv.Cursor = System.Windows.Forms.Cursors.Default
        edTm_totomagv.Enabled = False
        edTm_totomagv.Location = New System.Drawing.Point(77, 220)
        edTm_totomagv.Name = "edTm_totomagv"
        edTm_totomagv.NTSDbField = ""
        edTm_totomagv.NTSFormat = "0"
        edTm_totomagv.NTSForzaVisZoom = False
        edTm_totomagv.NTSOldValue = ""
        edTm_totomagv.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_totomagv.Properties.Appearance.Options.UseBackColor = True
        edTm_totomagv.Properties.Appearance.Options.UseTextOptions = True
        edTm_totomagv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_totomagv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_totomagv.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_totomagv.Properties.AutoHeight = False
        edTm_totomagv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_totomagv.Properties.MaxLength = 65536
        edTm_totomagv.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_totomagv.Size = New System.Drawing.Size(77, 20)
        edTm_totomagv.TabIndex = 85
        edTm_totomagv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_totomagv.TextInt = 0

        '
        'lbImponibile
        '
        lbImponibile.AutoSize = True
        lbImponibile.BackColor = System.Drawing.Color.Transparent
        lbImponibile.Location = New System.Drawing.Point(5, 163)
        lbImponibile.Name = "lbImponibile"
        lbImponibile.NTSDbField = ""
        lbImponibile.Size = New System.Drawing.Size(55, 13)
        lbImponibile.TabIndex = 74
        lbImponibile.Text = "Imponibile"
        lbImponibile.Tooltip = ""
        lbImponibile.UseMnemonic = False

        '
        'edTm_totmercev
        '
        edTm_totmercev.Cursor = System.Windows.Forms.Cursors.Default
        edTm_totmercev.Enabled = False
        edTm_totmercev.Location = New System.Drawing.Point(77, 120)
        edTm_totmercev.Name = "edTm_totmercev"
        edTm_totmercev.NTSDbField = ""
        edTm_totmercev.NTSFormat = "0"
        edTm_totmercev.NTSForzaVisZoom = False
        edTm_totmercev.NTSOldValue = ""
        edTm_totmercev.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_totmercev.Properties.Appearance.Options.UseBackColor = True
        edTm_totmercev.Properties.Appearance.Options.UseTextOptions = True
        edTm_totmercev.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_totmercev.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_totmercev.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_totmercev.Properties.AutoHeight = False
        edTm_totmercev.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_totmercev.Properties.MaxLength = 65536
        edTm_totmercev.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_totmercev.Size = New System.Drawing.Size(77, 20)
        edTm_totmercev.TabIndex = 70
        edTm_totmercev.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_totmercev.TextInt = 0

        '
        'edTotSpese
        '
        edTotSpese.Cursor = System.Windows.Forms.Cursors.Default
        edTotSpese.Enabled = False
        edTotSpese.Location = New System.Drawing.Point(159, 140)
        edTotSpese.Name = "edTotSpese"
        edTotSpese.NTSDbField = ""
        edTotSpese.NTSFormat = "0"
        edTotSpese.NTSForzaVisZoom = False
        edTotSpese.NTSOldValue = ""
        edTotSpese.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTotSpese.Properties.Appearance.Options.UseBackColor = True
        edTotSpese.Properties.Appearance.Options.UseTextOptions = True
        edTotSpese.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTotSpese.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTotSpese.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTotSpese.Properties.AutoHeight = False
        edTotSpese.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTotSpese.Properties.MaxLength = 65536
        edTotSpese.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTotSpese.Size = New System.Drawing.Size(77, 20)
        edTotSpese.TabIndex = 72
        edTotSpese.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTotSpese.TextInt = 0

        '
        'edTotSpesev
        '
        edTotSpesev.Cursor = System.Windows.Forms.Cursors.Default
        edTotSpesev.Enabled = False
        edTotSpesev.Location = New System.Drawing.Point(77, 140)
        edTotSpesev.Name = "edTotSpesev"
        edTotSpesev.NTSDbField = ""
        edTotSpesev.NTSFormat = "0"
        edTotSpesev.NTSForzaVisZoom = False
        edTotSpesev.NTSOldValue = ""
        edTotSpesev.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTotSpesev.Properties.Appearance.Options.UseBackColor = True
        edTotSpesev.Properties.Appearance.Options.UseTextOptions = True
        edTotSpesev.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTotSpesev.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTotSpesev.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTotSpesev.Properties.AutoHeight = False
        edTotSpesev.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTotSpesev.Properties.MaxLength = 65536
        edTotSpesev.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTotSpesev.Size = New System.Drawing.Size(77, 20)
        edTotSpesev.TabIndex = 73
        edTotSpesev.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTotSpesev.TextInt = 0

        '
        'lbSpese
        '
        lbSpese.AutoSize = True
        lbSpese.BackColor = System.Drawing.Color.Transparent
        lbSpese.Location = New System.Drawing.Point(5, 143)
        lbSpese.Name = "lbSpese"
        lbSpese.NTSDbField = ""
        lbSpese.Size = New System.Drawing.Size(36, 13)
        lbSpese.TabIndex = 71
        lbSpese.Text = "Spese"
        lbSpese.Tooltip = ""
        lbSpese.UseMnemonic = False

        '
        'edTotImponibv
        '
        edTotImponibv.Cursor = System.Windows.Forms.Cursors.Default
        edTotImponibv.Enabled = False
        edTotImponibv.Location = New System.Drawing.Point(77, 160)
        edTotImponibv.Name = "edTotImponibv"
        edTotImponibv.NTSDbField = ""
        edTotImponibv.NTSFormat = "0"
        edTotImponibv.NTSForzaVisZoom = False
        edTotImponibv.NTSOldValue = ""
        edTotImponibv.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTotImponibv.Properties.Appearance.Options.UseBackColor = True
        edTotImponibv.Properties.Appearance.Options.UseTextOptions = True
        edTotImponibv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTotImponibv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTotImponibv.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTotImponibv.Properties.AutoHeight = False
        edTotImponibv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTotImponibv.Properties.MaxLength = 65536
        edTotImponibv.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTotImponibv.Size = New System.Drawing.Size(77, 20)
        edTotImponibv.TabIndex = 76
        edTotImponibv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTotImponibv.TextInt = 0

        '
        'edTm_totmerce
        '
        edTm_totmerce.Cursor = System.Windows.Forms.Cursors.Default
        edTm_totmerce.Enabled = False
        edTm_totmerce.Location = New System.Drawing.Point(159, 120)
        edTm_totmerce.Name = "edTm_totmerce"
        edTm_totmerce.NTSDbField = ""
        edTm_totmerce.NTSFormat = "0"
        edTm_totmerce.NTSForzaVisZoom = False
        edTm_totmerce.NTSOldValue = ""
        edTm_totmerce.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_totmerce.Properties.Appearance.Options.UseBackColor = True
        edTm_totmerce.Properties.Appearance.Options.UseTextOptions = True
        edTm_totmerce.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_totmerce.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_totmerce.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_totmerce.Properties.AutoHeight = False
        edTm_totmerce.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_totmerce.Properties.MaxLength = 65536
        edTm_totmerce.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_totmerce.Size = New System.Drawing.Size(77, 20)
        edTm_totmerce.TabIndex = 69
        edTm_totmerce.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_totmerce.TextInt = 0

        '
        'edTm_totdocv
        '
        edTm_totdocv.Cursor = System.Windows.Forms.Cursors.Default
        edTm_totdocv.Enabled = False
        edTm_totdocv.Location = New System.Drawing.Point(77, 200)
        edTm_totdocv.Name = "edTm_totdocv"
        edTm_totdocv.NTSDbField = ""
        edTm_totdocv.NTSFormat = "0"
        edTm_totdocv.NTSForzaVisZoom = False
        edTm_totdocv.NTSOldValue = ""
        edTm_totdocv.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_totdocv.Properties.Appearance.Options.UseBackColor = True
        edTm_totdocv.Properties.Appearance.Options.UseTextOptions = True
        edTm_totdocv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_totdocv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_totdocv.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_totdocv.Properties.AutoHeight = False
        edTm_totdocv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_totdocv.Properties.MaxLength = 65536
        edTm_totdocv.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_totdocv.Size = New System.Drawing.Size(77, 20)
        edTm_totdocv.TabIndex = 82
        edTm_totdocv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_totdocv.TextInt = 0

        '
        'lbNetto
        '
        lbNetto.AutoSize = True
        lbNetto.BackColor = System.Drawing.Color.Transparent
        lbNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbNetto.Location = New System.Drawing.Point(5, 123)
        lbNetto.Name = "lbNetto"
        lbNetto.NTSDbField = ""
        lbNetto.Size = New System.Drawing.Size(38, 13)
        lbNetto.TabIndex = 68
        lbNetto.Text = "Netto"
        lbNetto.Tooltip = ""
        lbNetto.UseMnemonic = False

        '
        'edTotIvav
        '
        edTotIvav.Cursor = System.Windows.Forms.Cursors.Default
        edTotIvav.Enabled = False
        edTotIvav.Location = New System.Drawing.Point(77, 180)
        edTotIvav.Name = "edTotIvav"
        edTotIvav.NTSDbField = ""
        edTotIvav.NTSFormat = "0"
        edTotIvav.NTSForzaVisZoom = False
        edTotIvav.NTSOldValue = ""
        edTotIvav.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTotIvav.Properties.Appearance.Options.UseBackColor = True
        edTotIvav.Properties.Appearance.Options.UseTextOptions = True
        edTotIvav.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTotIvav.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTotIvav.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTotIvav.Properties.AutoHeight = False
        edTotIvav.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTotIvav.Properties.MaxLength = 65536
        edTotIvav.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTotIvav.Size = New System.Drawing.Size(77, 20)
        edTotIvav.TabIndex = 79
        edTotIvav.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTotIvav.TextInt = 0

        '
        'edTm_bolli
        '
        edTm_bolli.Cursor = System.Windows.Forms.Cursors.Default
        edTm_bolli.Enabled = False
        edTm_bolli.Location = New System.Drawing.Point(159, 92)
        edTm_bolli.Name = "edTm_bolli"
        edTm_bolli.NTSDbField = ""
        edTm_bolli.NTSFormat = "0"
        edTm_bolli.NTSForzaVisZoom = False
        edTm_bolli.NTSOldValue = ""
        edTm_bolli.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_bolli.Properties.Appearance.Options.UseBackColor = True
        edTm_bolli.Properties.Appearance.Options.UseTextOptions = True
        edTm_bolli.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_bolli.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_bolli.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_bolli.Properties.AutoHeight = False
        edTm_bolli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_bolli.Properties.MaxLength = 65536
        edTm_bolli.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_bolli.Size = New System.Drawing.Size(77, 20)
        edTm_bolli.TabIndex = 66
        edTm_bolli.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_bolli.TextInt = 0

        '
        'lbBolli
        '
        lbBolli.AutoSize = True
        lbBolli.BackColor = System.Drawing.Color.Transparent
        lbBolli.Location = New System.Drawing.Point(5, 95)
        lbBolli.Name = "lbBolli"
        lbBolli.NTSDbField = ""
        lbBolli.Size = New System.Drawing.Size(25, 13)
        lbBolli.TabIndex = 65
        lbBolli.Text = "Bolli"
        lbBolli.Tooltip = ""
        lbBolli.UseMnemonic = False

        '
        'edTm_speinc
        '
        edTm_speinc.Cursor = System.Windows.Forms.Cursors.Default
        edTm_speinc.Enabled = False
        edTm_speinc.Location = New System.Drawing.Point(159, 72)
        edTm_speinc.Name = "edTm_speinc"
        edTm_speinc.NTSDbField = ""
        edTm_speinc.NTSFormat = "0"
        edTm_speinc.NTSForzaVisZoom = False
        edTm_speinc.NTSOldValue = ""
        edTm_speinc.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_speinc.Properties.Appearance.Options.UseBackColor = True
        edTm_speinc.Properties.Appearance.Options.UseTextOptions = True
        edTm_speinc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_speinc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_speinc.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_speinc.Properties.AutoHeight = False
        edTm_speinc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_speinc.Properties.MaxLength = 65536
        edTm_speinc.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_speinc.Size = New System.Drawing.Size(77, 20)
        edTm_speinc.TabIndex = 63
        edTm_speinc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_speinc.TextInt = 0

        '
        'lbIncasso
        '
        lbIncasso.AutoSize = True
        lbIncasso.BackColor = System.Drawing.Color.Transparent
        lbIncasso.Location = New System.Drawing.Point(5, 75)
        lbIncasso.Name = "lbIncasso"
        lbIncasso.NTSDbField = ""
        lbIncasso.Size = New System.Drawing.Size(44, 13)
        lbIncasso.TabIndex = 62
        lbIncasso.Text = "Incasso"
        lbIncasso.Tooltip = ""
        lbIncasso.UseMnemonic = False

        '
        'edTm_speimb
        '
        edTm_speimb.Cursor = System.Windows.Forms.Cursors.Default
        edTm_speimb.Enabled = False
        edTm_speimb.Location = New System.Drawing.Point(159, 52)
        edTm_speimb.Name = "edTm_speimb"
        edTm_speimb.NTSDbField = ""
        edTm_speimb.NTSFormat = "0"
        edTm_speimb.NTSForzaVisZoom = False
        edTm_speimb.NTSOldValue = ""
        edTm_speimb.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_speimb.Properties.Appearance.Options.UseBackColor = True
        edTm_speimb.Properties.Appearance.Options.UseTextOptions = True
        edTm_speimb.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_speimb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_speimb.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_speimb.Properties.AutoHeight = False
        edTm_speimb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_speimb.Properties.MaxLength = 65536
        edTm_speimb.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_speimb.Size = New System.Drawing.Size(77, 20)
        edTm_speimb.TabIndex = 60
        edTm_speimb.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_speimb.TextInt = 0

        '
        'lbImballo
        '
        lbImballo.AutoSize = True
        lbImballo.BackColor = System.Drawing.Color.Transparent
        lbImballo.Location = New System.Drawing.Point(5, 55)
        lbImballo.Name = "lbImballo"
        lbImballo.NTSDbField = ""
        lbImballo.Size = New System.Drawing.Size(41, 13)
        lbImballo.TabIndex = 59
        lbImballo.Text = "Imballo"
        lbImballo.Tooltip = ""
        lbImballo.UseMnemonic = False

        '
        'lbEur
        '
        lbEur.AutoSize = True
        lbEur.BackColor = System.Drawing.Color.Transparent
        lbEur.Location = New System.Drawing.Point(185, 19)
        lbEur.Name = "lbEur"
        lbEur.NTSDbField = ""
        lbEur.Size = New System.Drawing.Size(27, 13)
        lbEur.TabIndex = 56
        lbEur.Text = "EUR"
        lbEur.Tooltip = ""
        lbEur.UseMnemonic = False

        '
        'edTm_speacc
        '
        edTm_speacc.Cursor = System.Windows.Forms.Cursors.Default
        edTm_speacc.Enabled = False
        edTm_speacc.Location = New System.Drawing.Point(159, 32)
        edTm_speacc.Name = "edTm_speacc"
        edTm_speacc.NTSDbField = ""
        edTm_speacc.NTSFormat = "0"
        edTm_speacc.NTSForzaVisZoom = False
        edTm_speacc.NTSOldValue = ""
        edTm_speacc.Properties.Appearance.BackColor = System.Drawing.Color.White
        edTm_speacc.Properties.Appearance.Options.UseBackColor = True
        edTm_speacc.Properties.Appearance.Options.UseTextOptions = True
        edTm_speacc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        edTm_speacc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edTm_speacc.Properties.AppearanceDisabled.Options.UseForeColor = True
        edTm_speacc.Properties.AutoHeight = False
        edTm_speacc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edTm_speacc.Properties.MaxLength = 65536
        edTm_speacc.RightToLeft = System.Windows.Forms.RightToLeft.No
        edTm_speacc.Size = New System.Drawing.Size(77, 20)
        edTm_speacc.TabIndex = 55
        edTm_speacc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        edTm_speacc.TextInt = 0

        '
        'lbTrasporto
        '
        lbTrasporto.AutoSize = True
        lbTrasporto.BackColor = System.Drawing.Color.Transparent
        lbTrasporto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbTrasporto.Location = New System.Drawing.Point(5, 35)
        lbTrasporto.Name = "lbTrasporto"
        lbTrasporto.NTSDbField = ""
        lbTrasporto.Size = New System.Drawing.Size(52, 13)
        lbTrasporto.TabIndex = 54
        lbTrasporto.Text = "Trasporto"
        lbTrasporto.Tooltip = ""
        lbTrasporto.UseMnemonic = False

        '
        'TabPage1
        '
        TabPage1.AllowDrop = True
        TabPage1.Controls.Add(pnTestataDx)
        TabPage1.Controls.Add(pnTestataSx)
        TabPage1.Enable = True
        TabPage1.Name = "TabPage1"
        TabPage1.Size = New System.Drawing.Size(738, 373)
        TabPage1.Text = "&1 - Testata"

        '
        'pnTestataDx
        '
        pnTestataDx.AllowDrop = True
        pnTestataDx.Appearance.BackColor = System.Drawing.Color.Transparent
        pnTestataDx.Appearance.Options.UseBackColor = True
        pnTestataDx.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnTestataDx.Controls.Add(lbXx_codpaga2)
        pnTestataDx.Controls.Add(edTm_codpaga2)
        pnTestataDx.Controls.Add(lbTm_codpaga2)
        pnTestataDx.Controls.Add(lbXx_vettor)
        pnTestataDx.Controls.Add(edTm_cambio)
        pnTestataDx.Controls.Add(edTm_vettor)
        pnTestataDx.Controls.Add(lbXx_valuta)
        pnTestataDx.Controls.Add(edTm_valuta)
        pnTestataDx.Controls.Add(lbTm_valuta)
        pnTestataDx.Controls.Add(lbXx_codpaga)
        pnTestataDx.Controls.Add(edTm_scont2)
        pnTestataDx.Controls.Add(edTm_scont1)
        pnTestataDx.Controls.Add(edTm_datapag)
        pnTestataDx.Controls.Add(edTm_scopag)
        pnTestataDx.Controls.Add(edTm_codpaga)
        pnTestataDx.Controls.Add(lbTm_vettor)
        pnTestataDx.Controls.Add(edTm_listino)
        pnTestataDx.Controls.Add(fmCa)
        pnTestataDx.Controls.Add(lbScontiTesta)
        pnTestataDx.Controls.Add(fmBanca)
        pnTestataDx.Controls.Add(lbTm_datapag)
        pnTestataDx.Controls.Add(lbTm_scopag)
        pnTestataDx.Controls.Add(lbTm_codpaga)
        pnTestataDx.Controls.Add(lbTm_listino)
        pnTestataDx.Cursor = System.Windows.Forms.Cursors.Default
        pnTestataDx.Dock = System.Windows.Forms.DockStyle.Fill
        pnTestataDx.Location = New System.Drawing.Point(367, 0)
        pnTestataDx.Name = "pnTestataDx"
        pnTestataDx.NTSActiveTrasparency = True
        pnTestataDx.Size = New System.Drawing.Size(371, 373)
        pnTestataDx.TabIndex = 1

        '
        'lbXx_codpaga2
        '
        lbXx_codpaga2.BackColor = System.Drawing.Color.Transparent
        lbXx_codpaga2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
