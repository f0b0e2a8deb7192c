Imports System.Math
Partial Public Class FRMVEFDIN
    Inherits FRM__CHIL

#Region "Inizializza componenti"
    Private Sub InitializeComponentPart9()

        '
        'edTm_codese
        '
        Me.edTm_codese.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codese.TextInt = 0
        '
        'edTm_magaz
        '
        Me.edTm_magaz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_magaz.Enabled = False
        Me.edTm_magaz.Location = New System.Drawing.Point(98, 127)
        Me.edTm_magaz.Name = "edTm_magaz"
        Me.edTm_magaz.NTSDbField = ""
        Me.edTm_magaz.NTSFormat = "0"
        Me.edTm_magaz.NTSForzaVisZoom = False
        Me.edTm_magaz.NTSOldValue = ""
        Me.edTm_magaz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_magaz.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_magaz.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_magaz.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_magaz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_magaz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_magaz.Properties.AutoHeight = False
        Me.edTm_magaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_magaz.Properties.MaxLength = 65536
        Me.edTm_magaz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_magaz.Size = New System.Drawing.Size(52, 20)
        Me.edTm_magaz.TabIndex = 51
        Me.edTm_magaz.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_magaz.TextInt = 0
        '
        'lbXx_codagen
        '
        Me.lbXx_codagen.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codagen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codagen.Location = New System.Drawing.Point(151, 34)
        Me.lbXx_codagen.Name = "lbXx_codagen"
        Me.lbXx_codagen.NTSDbField = ""
        Me.lbXx_codagen.Size = New System.Drawing.Size(207, 20)
        Me.lbXx_codagen.TabIndex = 50
        Me.lbXx_codagen.Tooltip = ""
        Me.lbXx_codagen.UseMnemonic = False
        '
        'lbXx_tipobf
        '
        Me.lbXx_tipobf.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobf.Location = New System.Drawing.Point(151, 11)
        Me.lbXx_tipobf.Name = "lbXx_tipobf"
        Me.lbXx_tipobf.NTSDbField = ""
        Me.lbXx_tipobf.Size = New System.Drawing.Size(207, 20)
        Me.lbXx_tipobf.TabIndex = 49
        Me.lbXx_tipobf.Tooltip = ""
        Me.lbXx_tipobf.UseMnemonic = False
        '
        'edtm_codagen
        '
        Me.edtm_codagen.Cursor = System.Windows.Forms.Cursors.Default
        Me.edtm_codagen.Enabled = False
        Me.edtm_codagen.Location = New System.Drawing.Point(98, 34)
        Me.edtm_codagen.Name = "edtm_codagen"
        Me.edtm_codagen.NTSDbField = ""
        Me.edtm_codagen.NTSFormat = "0"
        Me.edtm_codagen.NTSForzaVisZoom = False
        Me.edtm_codagen.NTSOldValue = ""
        Me.edtm_codagen.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edtm_codagen.Properties.Appearance.Options.UseBackColor = True
        Me.edtm_codagen.Properties.Appearance.Options.UseTextOptions = True
        Me.edtm_codagen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edtm_codagen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edtm_codagen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edtm_codagen.Properties.AutoHeight = False
        Me.edtm_codagen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtm_codagen.Properties.MaxLength = 65536
        Me.edtm_codagen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edtm_codagen.Size = New System.Drawing.Size(52, 20)
        Me.edtm_codagen.TabIndex = 48
        Me.edtm_codagen.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtm_codagen.TextInt = 0
        '
        'edTm_tipobf
        '
        Me.edTm_tipobf.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_tipobf.Enabled = False
        Me.edTm_tipobf.Location = New System.Drawing.Point(98, 11)
        Me.edTm_tipobf.Name = "edTm_tipobf"
        Me.edTm_tipobf.NTSDbField = ""
        Me.edTm_tipobf.NTSFormat = "0"
        Me.edTm_tipobf.NTSForzaVisZoom = False
        Me.edTm_tipobf.NTSOldValue = ""
        Me.edTm_tipobf.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_tipobf.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_tipobf.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_tipobf.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_tipobf.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_tipobf.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_tipobf.Properties.AutoHeight = False
        Me.edTm_tipobf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_tipobf.Properties.MaxLength = 65536
        Me.edTm_tipobf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_tipobf.Size = New System.Drawing.Size(52, 20)
        Me.edTm_tipobf.TabIndex = 47
        Me.edTm_tipobf.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_tipobf.TextInt = 0
        '
        'lbTm_riferim
        '
        Me.lbTm_riferim.AutoSize = True
        Me.lbTm_riferim.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_riferim.Location = New System.Drawing.Point(5, 221)
        Me.lbTm_riferim.Name = "lbTm_riferim"
        Me.lbTm_riferim.NTSDbField = ""
        Me.lbTm_riferim.Size = New System.Drawing.Size(58, 13)
        Me.lbTm_riferim.TabIndex = 4
        Me.lbTm_riferim.Text = "Riferimenti"
        Me.lbTm_riferim.Tooltip = ""
        Me.lbTm_riferim.UseMnemonic = False
        '
        'lbTm_codese
        '
        Me.lbTm_codese.AutoSize = True
        Me.lbTm_codese.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codese.Location = New System.Drawing.Point(5, 61)
        Me.lbTm_codese.Name = "lbTm_codese"
        Me.lbTm_codese.NTSDbField = ""
        Me.lbTm_codese.Size = New System.Drawing.Size(81, 13)
        Me.lbTm_codese.TabIndex = 3
        Me.lbTm_codese.Text = "Cod. Esenzione"
        Me.lbTm_codese.Tooltip = ""
        Me.lbTm_codese.UseMnemonic = False
        '
        'lbTm_magaz
        '
        Me.lbTm_magaz.AutoSize = True
        Me.lbTm_magaz.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_magaz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTm_magaz.Location = New System.Drawing.Point(5, 129)
        Me.lbTm_magaz.Name = "lbTm_magaz"
        Me.lbTm_magaz.NTSDbField = ""
        Me.lbTm_magaz.Size = New System.Drawing.Size(66, 13)
        Me.lbTm_magaz.TabIndex = 2
        Me.lbTm_magaz.Text = "Magazzino 1"
        Me.lbTm_magaz.Tooltip = ""
        Me.lbTm_magaz.UseMnemonic = False
        '
        'lbtm_codagen
        '
        Me.lbtm_codagen.AutoSize = True
        Me.lbtm_codagen.BackColor = System.Drawing.Color.Transparent
        Me.lbtm_codagen.Location = New System.Drawing.Point(5, 37)
        Me.lbtm_codagen.Name = "lbtm_codagen"
        Me.lbtm_codagen.NTSDbField = ""
        Me.lbtm_codagen.Size = New System.Drawing.Size(68, 13)
        Me.lbtm_codagen.TabIndex = 1
        Me.lbtm_codagen.Text = "Cod. Agente"
        Me.lbtm_codagen.Tooltip = ""
        Me.lbtm_codagen.UseMnemonic = False
        '
        'lbTm_tipobf
        '
        Me.lbTm_tipobf.AutoSize = True
        Me.lbTm_tipobf.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_tipobf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTm_tipobf.Location = New System.Drawing.Point(5, 14)
        Me.lbTm_tipobf.Name = "lbTm_tipobf"
        Me.lbTm_tipobf.NTSDbField = ""
        Me.lbTm_tipobf.Size = New System.Drawing.Size(78, 13)
        Me.lbTm_tipobf.TabIndex = 0
        Me.lbTm_tipobf.Text = "Tipo bolla/fatt."
        Me.lbTm_tipobf.Tooltip = ""
        Me.lbTm_tipobf.UseMnemonic = False
        '
        'tsFdin
        '
        Me.tsFdin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsFdin.Location = New System.Drawing.Point(0, 116)
        Me.tsFdin.Name = "tsFdin"
        Me.tsFdin.SelectedTabPage = Me.TabPage2
        Me.tsFdin.Size = New System.Drawing.Size(747, 403)
        Me.tsFdin.TabIndex = 45
        Me.tsFdin.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4})
        '
        'fmDichiarazioni
        '
        Me.fmDichiarazioni.AllowDrop = True
        Me.fmDichiarazioni.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmDichiarazioni.Appearance.Options.UseBackColor = True
        Me.fmDichiarazioni.Controls.Add(Me.lbTm_dinumero)
        Me.fmDichiarazioni.Controls.Add(Me.edTm_dianno)
        Me.fmDichiarazioni.Controls.Add(Me.edTm_dinumero)
        Me.fmDichiarazioni.Controls.Add(Me.lbTm_dianno)
        Me.fmDichiarazioni.Controls.Add(Me.NtsLabel5)
        Me.fmDichiarazioni.Controls.Add(Me.NtsLabel6)
        Me.fmDichiarazioni.Controls.Add(Me.NtsLabel7)
        Me.fmDichiarazioni.Controls.Add(Me.NtsTextBoxNum1)
        Me.fmDichiarazioni.Controls.Add(Me.NtsTextBoxNum2)
        Me.fmDichiarazioni.Controls.Add(Me.NtsTextBoxNum3)
        Me.fmDichiarazioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmDichiarazioni.Location = New System.Drawing.Point(525, 3)
        Me.fmDichiarazioni.Name = "fmDichiarazioni"
        Me.fmDichiarazioni.Size = New System.Drawing.Size(207, 103)
        Me.fmDichiarazioni.TabIndex = 110
        Me.fmDichiarazioni.Text = "Dichiarazioni d'intento"
        '
        'lbTm_dinumero
        '
        Me.lbTm_dinumero.AutoSize = True
        Me.lbTm_dinumero.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_dinumero.Location = New System.Drawing.Point(5, 52)
        Me.lbTm_dinumero.Name = "lbTm_dinumero"
        Me.lbTm_dinumero.NTSDbField = ""
        Me.lbTm_dinumero.Size = New System.Drawing.Size(44, 13)
        Me.lbTm_dinumero.TabIndex = 135
        Me.lbTm_dinumero.Text = "Numero"
        Me.lbTm_dinumero.Tooltip = ""
        Me.lbTm_dinumero.UseMnemonic = False
        '
        'edTm_dianno
        '
        Me.edTm_dianno.AllowDrop = True
        Me.edTm_dianno.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_dianno.EditValue = "2008"
        Me.edTm_dianno.Enabled = False
        Me.edTm_dianno.Location = New System.Drawing.Point(80, 25)
        Me.edTm_dianno.Name = "edTm_dianno"
        Me.edTm_dianno.NTSDbField = ""
        Me.edTm_dianno.NTSFormat = "0"
        Me.edTm_dianno.NTSForzaVisZoom = False
        Me.edTm_dianno.NTSOldValue = "2008"
        Me.edTm_dianno.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_dianno.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_dianno.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_dianno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_dianno.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_dianno.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_dianno.Properties.AutoHeight = False
        Me.edTm_dianno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_dianno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_dianno.Size = New System.Drawing.Size(61, 20)
        Me.edTm_dianno.TabIndex = 134
        Me.edTm_dianno.TextDec = New Decimal(New Integer() {2008, 0, 0, 0})
        Me.edTm_dianno.TextInt = 2008
        '
        'edTm_dinumero
        '
        Me.edTm_dinumero.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_dinumero.EditValue = "0"
        Me.edTm_dinumero.Enabled = False
        Me.edTm_dinumero.Location = New System.Drawing.Point(80, 49)
        Me.edTm_dinumero.Name = "edTm_dinumero"
        Me.edTm_dinumero.NTSDbField = ""
        Me.edTm_dinumero.NTSFormat = "0"
        Me.edTm_dinumero.NTSForzaVisZoom = False
        Me.edTm_dinumero.NTSOldValue = ""
        Me.edTm_dinumero.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_dinumero.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_dinumero.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_dinumero.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_dinumero.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_dinumero.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_dinumero.Properties.AutoHeight = False
        Me.edTm_dinumero.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_dinumero.Properties.MaxLength = 65536
        Me.edTm_dinumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_dinumero.Size = New System.Drawing.Size(108, 20)
        Me.edTm_dinumero.TabIndex = 133
        Me.edTm_dinumero.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_dinumero.TextInt = 0
        '
        'lbTm_dianno
        '
        Me.lbTm_dianno.AutoSize = True
        Me.lbTm_dianno.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_dianno.Location = New System.Drawing.Point(5, 29)
        Me.lbTm_dianno.Name = "lbTm_dianno"
        Me.lbTm_dianno.NTSDbField = ""
        Me.lbTm_dianno.Size = New System.Drawing.Size(32, 13)
        Me.lbTm_dianno.TabIndex = 132
        Me.lbTm_dianno.Text = "Anno"
        Me.lbTm_dianno.Tooltip = ""
        Me.lbTm_dianno.UseMnemonic = False
        '
        'NtsLabel5
        '
        Me.NtsLabel5.AutoSize = True
        Me.NtsLabel5.BackColor = System.Drawing.Color.Transparent
        Me.NtsLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NtsLabel5.Location = New System.Drawing.Point(23, 287)
        Me.NtsLabel5.Name = "NtsLabel5"
        Me.NtsLabel5.NTSDbField = ""
        Me.NtsLabel5.Size = New System.Drawing.Size(109, 13)
        Me.NtsLabel5.TabIndex = 131
        Me.NtsLabel5.Text = "Progr. sez. 3 rettifica"
        Me.NtsLabel5.Tooltip = ""
        Me.NtsLabel5.UseMnemonic = False
        '
        'NtsLabel6
        '
        Me.NtsLabel6.AutoSize = True
        Me.NtsLabel6.BackColor = System.Drawing.Color.Transparent
        Me.NtsLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NtsLabel6.Location = New System.Drawing.Point(23, 264)
        Me.NtsLabel6.Name = "NtsLabel6"
        Me.NtsLabel6.NTSDbField = ""
        Me.NtsLabel6.Size = New System.Drawing.Size(120, 13)
        Me.NtsLabel6.TabIndex = 130
        Me.NtsLabel6.Text = "Prot. dichiaraz. rettifica"
        Me.NtsLabel6.Tooltip = ""
        Me.NtsLabel6.UseMnemonic = False
        '
        'NtsLabel7
        '
        Me.NtsLabel7.AutoSize = True
        Me.NtsLabel7.BackColor = System.Drawing.Color.Transparent
        Me.NtsLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NtsLabel7.Location = New System.Drawing.Point(23, 241)
        Me.NtsLabel7.Name = "NtsLabel7"
        Me.NtsLabel7.NTSDbField = ""
        Me.NtsLabel7.Size = New System.Drawing.Size(115, 13)
        Me.NtsLabel7.TabIndex = 129
        Me.NtsLabel7.Text = "Sez. doganale rettifica"
        Me.NtsLabel7.Tooltip = ""
        Me.NtsLabel7.UseMnemonic = False
        '
        'NtsTextBoxNum1
        '
        Me.NtsTextBoxNum1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NtsTextBoxNum1.EditValue = "0"
        Me.NtsTextBoxNum1.Location = New System.Drawing.Point(152, 283)
        Me.NtsTextBoxNum1.Name = "NtsTextBoxNum1"
        Me.NtsTextBoxNum1.NTSDbField = ""
        Me.NtsTextBoxNum1.NTSFormat = "0"
        Me.NtsTextBoxNum1.NTSForzaVisZoom = False
        Me.NtsTextBoxNum1.NTSOldValue = ""
        Me.NtsTextBoxNum1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NtsTextBoxNum1.Properties.Appearance.Options.UseBackColor = True
        Me.NtsTextBoxNum1.Properties.Appearance.Options.UseTextOptions = True
        Me.NtsTextBoxNum1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NtsTextBoxNum1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.NtsTextBoxNum1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NtsTextBoxNum1.Properties.AutoHeight = False
        Me.NtsTextBoxNum1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.NtsTextBoxNum1.Properties.MaxLength = 65536
        Me.NtsTextBoxNum1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NtsTextBoxNum1.Size = New System.Drawing.Size(47, 20)
        Me.NtsTextBoxNum1.TabIndex = 128
        Me.NtsTextBoxNum1.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NtsTextBoxNum1.TextInt = 0
        '
        'NtsTextBoxNum2
        '
        Me.NtsTextBoxNum2.Cursor = System.Windows.Forms.Cursors.Default
        Me.NtsTextBoxNum2.EditValue = "0"
        Me.NtsTextBoxNum2.Location = New System.Drawing.Point(152, 260)
        Me.NtsTextBoxNum2.Name = "NtsTextBoxNum2"
        Me.NtsTextBoxNum2.NTSDbField = ""
        Me.NtsTextBoxNum2.NTSFormat = "0"
        Me.NtsTextBoxNum2.NTSForzaVisZoom = False
        Me.NtsTextBoxNum2.NTSOldValue = ""
        Me.NtsTextBoxNum2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NtsTextBoxNum2.Properties.Appearance.Options.UseBackColor = True
        Me.NtsTextBoxNum2.Properties.Appearance.Options.UseTextOptions = True
        Me.NtsTextBoxNum2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NtsTextBoxNum2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.NtsTextBoxNum2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NtsTextBoxNum2.Properties.AutoHeight = False
        Me.NtsTextBoxNum2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.NtsTextBoxNum2.Properties.MaxLength = 65536
        Me.NtsTextBoxNum2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NtsTextBoxNum2.Size = New System.Drawing.Size(47, 20)
        Me.NtsTextBoxNum2.TabIndex = 127
        Me.NtsTextBoxNum2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NtsTextBoxNum2.TextInt = 0
        '
        'NtsTextBoxNum3
        '
        Me.NtsTextBoxNum3.Cursor = System.Windows.Forms.Cursors.Default
        Me.NtsTextBoxNum3.EditValue = "0"
        Me.NtsTextBoxNum3.Location = New System.Drawing.Point(152, 238)
        Me.NtsTextBoxNum3.Name = "NtsTextBoxNum3"
        Me.NtsTextBoxNum3.NTSDbField = ""
        Me.NtsTextBoxNum3.NTSFormat = "0"
        Me.NtsTextBoxNum3.NTSForzaVisZoom = False
        Me.NtsTextBoxNum3.NTSOldValue = ""
        Me.NtsTextBoxNum3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NtsTextBoxNum3.Properties.Appearance.Options.UseBackColor = True
        Me.NtsTextBoxNum3.Properties.Appearance.Options.UseTextOptions = True
        Me.NtsTextBoxNum3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NtsTextBoxNum3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.NtsTextBoxNum3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.NtsTextBoxNum3.Properties.AutoHeight = False
        Me.NtsTextBoxNum3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.NtsTextBoxNum3.Properties.MaxLength = 65536
        Me.NtsTextBoxNum3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NtsTextBoxNum3.Size = New System.Drawing.Size(47, 20)
        Me.NtsTextBoxNum3.TabIndex = 126
        Me.NtsTextBoxNum3.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NtsTextBoxNum3.TextInt = 0
        '
        'FRMVEFDIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(747, 519)
        Me.Controls.Add(Me.tsFdin)
        Me.Controls.Add(Me.pnTestataTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FRMVEFDIN"
        Me.NTSLastControlFocussed = Me.cbTipoDoc
        Me.Text = "FATTURAZIONE DIFFERITA INTERATTIVA"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnTestataTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnTestataTop.ResumeLayout(False)
        CType(Me.pnTestataClforn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnTestataClforn.ResumeLayout(False)
        Me.pnTestataClforn.PerformLayout()
        CType(Me.edTm_datdoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_coddest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_conto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmDocumento.ResumeLayout(False)
        CType(Me.edAnnoDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edSerieDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edNumDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.pnNote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnNote.ResumeLayout(False)
        CType(Me.edTm_note.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.pnVarie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnVarie.ResumeLayout(False)
        CType(Me.pnPage4Fill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPage4Fill.ResumeLayout(False)
        CType(Me.pnPage4Bottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPage4Bottom.ResumeLayout(False)
        CType(Me.fmContabilizzato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmContabilizzato.ResumeLayout(False)
        Me.fmContabilizzato.PerformLayout()
        CType(Me.edTm_nregiva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_alfpro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_numprot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datregef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_numregef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTm_flcont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmIntrastat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmIntrastat.ResumeLayout(False)
        Me.fmIntrastat.PerformLayout()
        CType(Me.edTm_codport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codntra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnDDT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnDDT.ResumeLayout(False)
        CType(Me.pnGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnGrid.ResumeLayout(False)
        CType(Me.grDDT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDDT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.pnCmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnCmd.ResumeLayout(False)
        CType(Me.fmTco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmTco.ResumeLayout(False)
        Me.fmTco.PerformLayout()
        CType(Me.edTm_codcfam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_annotco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codstag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmProvvigioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmProvvigioni.ResumeLayout(False)
        Me.fmProvvigioni.PerformLayout()
        CType(Me.ckTm_flprov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtm_codagen2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totprov2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totprov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impprov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPartita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPartita.ResumeLayout(False)
        Me.fmPartita.PerformLayout()
        CType(Me.edTm_datpar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_numpar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_alfpar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_annpar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmTrasporto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmTrasporto.ResumeLayout(False)
        Me.fmTrasporto.PerformLayout()
        CType(Me.edTotQuant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_aspetto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_pesonetto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_peso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totcoll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_porto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_acuradi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_vettor2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_coddest2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codaspe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_caustra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmSpese, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmSpese.ResumeLayout(False)
        Me.fmSpese.PerformLayout()
        CType(Me.edTm_resto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_pagato2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTm_flscdb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotalev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edResiduo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edResiduov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_abbuono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_pagato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_abbuonov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totomag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_speaccv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totdoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_pagatov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_speimbv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotIva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_speincv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_bolliv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotImponib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totomagv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totmercev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotSpese.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotSpesev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotImponibv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totmerce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_totdocv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTotIvav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_bolli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_speinc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_speimb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_speacc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.pnTestataDx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnTestataDx.ResumeLayout(False)
        Me.pnTestataDx.PerformLayout()
        CType(Me.edTm_codpaga2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_vettor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_valuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_scont2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_scont1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datapag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_scopag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codpaga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_listino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmCa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmCa.ResumeLayout(False)
        Me.fmCa.PerformLayout()
        CType(Me.edTm_subcommeca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codcena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_commeca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmBanca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmBanca.ResumeLayout(False)
        Me.fmBanca.PerformLayout()
        CType(Me.ckTm_autpag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codbanc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_banc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_banc1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_cab.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_abi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnTestataSx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnTestataSx.ResumeLayout(False)
        Me.pnTestataSx.PerformLayout()
        CType(Me.edTm_causcap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_causale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_contfatt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_controp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_magimp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_magaz2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmStato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmStato.ResumeLayout(False)
        Me.fmStato.PerformLayout()
        CType(Me.ckTm_vistato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTm_flevas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTm_flbolli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTm_flspinc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTm_scorpo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_riferim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_codese.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_magaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtm_codagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_tipobf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsFdin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsFdin.ResumeLayout(False)
        CType(Me.fmDichiarazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmDichiarazioni.ResumeLayout(False)
        Me.fmDichiarazioni.PerformLayout()
        CType(Me.edTm_dianno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_dinumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsTextBoxNum1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsTextBoxNum2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsTextBoxNum3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
