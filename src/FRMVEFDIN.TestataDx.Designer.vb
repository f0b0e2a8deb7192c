Imports System
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Microsoft.Win32

Imports SytaVan.CLN__STD
Imports SytaVan.CLS__STD

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class FRMVEFDIN
    Inherits SytaVan.FRM__CHIL

#Region " Codice generato dalla Progettazione Windows Form "

    Private Sub InitializeComponentPart7()


        '
        'lbXx_codpaga2
        '
        Me.lbXx_codpaga2.Location = New System.Drawing.Point(150, 81)
        Me.lbXx_codpaga2.Name = "lbXx_codpaga2"
        Me.lbXx_codpaga2.NTSDbField = ""
        Me.lbXx_codpaga2.Size = New System.Drawing.Size(210, 20)
        Me.lbXx_codpaga2.TabIndex = 70
        Me.lbXx_codpaga2.Tooltip = ""
        Me.lbXx_codpaga2.UseMnemonic = False
        '
        'edTm_codpaga2
        '
        Me.edTm_codpaga2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codpaga2.Enabled = False
        Me.edTm_codpaga2.Location = New System.Drawing.Point(94, 81)
        Me.edTm_codpaga2.Name = "edTm_codpaga2"
        Me.edTm_codpaga2.NTSDbField = ""
        Me.edTm_codpaga2.NTSFormat = "0"
        Me.edTm_codpaga2.NTSForzaVisZoom = False
        Me.edTm_codpaga2.NTSOldValue = ""
        Me.edTm_codpaga2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codpaga2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codpaga2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codpaga2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codpaga2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codpaga2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codpaga2.Properties.AutoHeight = False
        Me.edTm_codpaga2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codpaga2.Properties.MaxLength = 65536
        Me.edTm_codpaga2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codpaga2.Size = New System.Drawing.Size(53, 20)
        Me.edTm_codpaga2.TabIndex = 69
        Me.edTm_codpaga2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codpaga2.TextInt = CType(0, Long)
        '
        'lbTm_codpaga2
        '
        Me.lbTm_codpaga2.AutoSize = True
        Me.lbTm_codpaga2.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codpaga2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTm_codpaga2.Location = New System.Drawing.Point(2, 84)
        Me.lbTm_codpaga2.Name = "lbTm_codpaga2"
        Me.lbTm_codpaga2.NTSDbField = ""
        Me.lbTm_codpaga2.Size = New System.Drawing.Size(89, 13)
        Me.lbTm_codpaga2.TabIndex = 68
        Me.lbTm_codpaga2.Text = "Cod pag contanti"
        Me.lbTm_codpaga2.Tooltip = ""
        Me.lbTm_codpaga2.UseMnemonic = False
        '
        'lbXx_vettor
        '
        Me.lbXx_vettor.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_vettor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_vettor.Location = New System.Drawing.Point(150, 104)
        Me.lbXx_vettor.Name = "lbXx_vettor"
        Me.lbXx_vettor.NTSDbField = ""
        Me.lbXx_vettor.Size = New System.Drawing.Size(210, 20)
        Me.lbXx_vettor.TabIndex = 67
        Me.lbXx_vettor.Tooltip = ""
        Me.lbXx_vettor.UseMnemonic = False
        '
        'edTm_cambio
        '
        Me.edTm_cambio.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_cambio.Enabled = False
        Me.edTm_cambio.Location = New System.Drawing.Point(266, 126)
        Me.edTm_cambio.Name = "edTm_cambio"
        Me.edTm_cambio.NTSDbField = ""
        Me.edTm_cambio.NTSFormat = "0"
        Me.edTm_cambio.NTSForzaVisZoom = False
        Me.edTm_cambio.NTSOldValue = ""
        Me.edTm_cambio.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_cambio.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_cambio.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_cambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_cambio.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_cambio.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_cambio.Properties.AutoHeight = False
        Me.edTm_cambio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_cambio.Properties.MaxLength = 65536
        Me.edTm_cambio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_cambio.Size = New System.Drawing.Size(94, 20)
        Me.edTm_cambio.TabIndex = 57
        Me.edTm_cambio.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_cambio.TextInt = CType(0, Long)
        '
        'edTm_vettor
        '
        Me.edTm_vettor.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_vettor.Location = New System.Drawing.Point(94, 104)
        Me.edTm_vettor.Name = "edTm_vettor"
        Me.edTm_vettor.NTSDbField = ""
        Me.edTm_vettor.NTSFormat = "0"
        Me.edTm_vettor.NTSForzaVisZoom = False
        Me.edTm_vettor.NTSOldValue = ""
        Me.edTm_vettor.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_vettor.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_vettor.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_vettor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_vettor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_vettor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_vettor.Properties.AutoHeight = False
        Me.edTm_vettor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_vettor.Properties.MaxLength = 65536
        Me.edTm_vettor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_vettor.Size = New System.Drawing.Size(53, 20)
        Me.edTm_vettor.TabIndex = 66
        Me.edTm_vettor.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_vettor.TextInt = CType(0, Long)
        '
        'lbXx_valuta
        '
        Me.lbXx_valuta.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_valuta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_valuta.Location = New System.Drawing.Point(150, 126)
        Me.lbXx_valuta.Name = "lbXx_valuta"
        Me.lbXx_valuta.NTSDbField = ""
        Me.lbXx_valuta.Size = New System.Drawing.Size(112, 20)
        Me.lbXx_valuta.TabIndex = 55
        Me.lbXx_valuta.Tooltip = ""
        Me.lbXx_valuta.UseMnemonic = False
        '
        'edTm_valuta
        '
        Me.edTm_valuta.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_valuta.Enabled = False
        Me.edTm_valuta.Location = New System.Drawing.Point(94, 126)
        Me.edTm_valuta.Name = "edTm_valuta"
        Me.edTm_valuta.NTSDbField = ""
        Me.edTm_valuta.NTSFormat = "0"
        Me.edTm_valuta.NTSForzaVisZoom = False
        Me.edTm_valuta.NTSOldValue = ""
        Me.edTm_valuta.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_valuta.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_valuta.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_valuta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_valuta.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_valuta.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_valuta.Properties.AutoHeight = False
        Me.edTm_valuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_valuta.Properties.MaxLength = 65536
        Me.edTm_valuta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_valuta.Size = New System.Drawing.Size(53, 20)
        Me.edTm_valuta.TabIndex = 54
        Me.edTm_valuta.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_valuta.TextInt = CType(0, Long)
        '
        'lbTm_valuta
        '
        Me.lbTm_valuta.AutoSize = True
        Me.lbTm_valuta.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_valuta.Location = New System.Drawing.Point(2, 128)
        Me.lbTm_valuta.Name = "lbTm_valuta"
        Me.lbTm_valuta.NTSDbField = ""
        Me.lbTm_valuta.Size = New System.Drawing.Size(74, 13)
        Me.lbTm_valuta.TabIndex = 53
        Me.lbTm_valuta.Text = "Valuta/cambio"
        Me.lbTm_valuta.Tooltip = ""
        Me.lbTm_valuta.UseMnemonic = False
        '
        'lbXx_codpaga
        '
        Me.lbXx_codpaga.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codpaga.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codpaga.Location = New System.Drawing.Point(150, 34)
        Me.lbXx_codpaga.Name = "lbXx_codpaga"
        Me.lbXx_codpaga.NTSDbField = ""
        Me.lbXx_codpaga.Size = New System.Drawing.Size(210, 20)
        Me.lbXx_codpaga.TabIndex = 52
        Me.lbXx_codpaga.Tooltip = ""
        Me.lbXx_codpaga.UseMnemonic = False
        '
        'edTm_scont2
        '
        Me.edTm_scont2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_scont2.Enabled = False
        Me.edTm_scont2.Location = New System.Drawing.Point(316, 11)
        Me.edTm_scont2.Name = "edTm_scont2"
        Me.edTm_scont2.NTSDbField = ""
        Me.edTm_scont2.NTSFormat = "0"
        Me.edTm_scont2.NTSForzaVisZoom = False
        Me.edTm_scont2.NTSOldValue = ""
        Me.edTm_scont2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_scont2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_scont2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_scont2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_scont2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_scont2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_scont2.Properties.AutoHeight = False
        Me.edTm_scont2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_scont2.Properties.MaxLength = 65536
        Me.edTm_scont2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_scont2.Size = New System.Drawing.Size(44, 20)
        Me.edTm_scont2.TabIndex = 51
        Me.edTm_scont2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_scont2.TextInt = CType(0, Long)
        '
        'edTm_scont1
        '
        Me.edTm_scont1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_scont1.Enabled = False
        Me.edTm_scont1.Location = New System.Drawing.Point(266, 11)
        Me.edTm_scont1.Name = "edTm_scont1"
        Me.edTm_scont1.NTSDbField = ""
        Me.edTm_scont1.NTSFormat = "0"
        Me.edTm_scont1.NTSForzaVisZoom = False
        Me.edTm_scont1.NTSOldValue = ""
        Me.edTm_scont1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_scont1.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_scont1.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_scont1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_scont1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_scont1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_scont1.Properties.AutoHeight = False
        Me.edTm_scont1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_scont1.Properties.MaxLength = 65536
        Me.edTm_scont1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_scont1.Size = New System.Drawing.Size(43, 20)
        Me.edTm_scont1.TabIndex = 50
        Me.edTm_scont1.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_scont1.TextInt = CType(0, Long)
        '
        'edTm_datapag
        '
        Me.edTm_datapag.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datapag.Enabled = False
        Me.edTm_datapag.Location = New System.Drawing.Point(266, 58)
        Me.edTm_datapag.Name = "edTm_datapag"
        Me.edTm_datapag.NTSDbField = ""
        Me.edTm_datapag.NTSForzaVisZoom = False
        Me.edTm_datapag.NTSOldValue = ""
        Me.edTm_datapag.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_datapag.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_datapag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_datapag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_datapag.Properties.AutoHeight = False
        Me.edTm_datapag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datapag.Properties.MaxLength = 65536
        Me.edTm_datapag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datapag.Size = New System.Drawing.Size(94, 20)
        Me.edTm_datapag.TabIndex = 49
        Me.edTm_datapag.TextData = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'edTm_scopag
        '
        Me.edTm_scopag.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_scopag.Enabled = False
        Me.edTm_scopag.Location = New System.Drawing.Point(94, 58)
        Me.edTm_scopag.Name = "edTm_scopag"
        Me.edTm_scopag.NTSDbField = ""
        Me.edTm_scopag.NTSFormat = "0"
        Me.edTm_scopag.NTSForzaVisZoom = False
        Me.edTm_scopag.NTSOldValue = ""
        Me.edTm_scopag.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_scopag.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_scopag.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_scopag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_scopag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_scopag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_scopag.Properties.AutoHeight = False
        Me.edTm_scopag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_scopag.Properties.MaxLength = 65536
        Me.edTm_scopag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_scopag.Size = New System.Drawing.Size(53, 20)
        Me.edTm_scopag.TabIndex = 48
        Me.edTm_scopag.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_scopag.TextInt = CType(0, Long)
        '
        'edTm_codpaga
        '
        Me.edTm_codpaga.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codpaga.Enabled = False
        Me.edTm_codpaga.Location = New System.Drawing.Point(94, 34)
        Me.edTm_codpaga.Name = "edTm_codpaga"
        Me.edTm_codpaga.NTSDbField = ""
        Me.edTm_codpaga.NTSFormat = "0"
        Me.edTm_codpaga.NTSForzaVisZoom = False
        Me.edTm_codpaga.NTSOldValue = ""
        Me.edTm_codpaga.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codpaga.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codpaga.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codpaga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codpaga.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codpaga.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codpaga.Properties.AutoHeight = False
        Me.edTm_codpaga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codpaga.Properties.MaxLength = 65536
        Me.edTm_codpaga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codpaga.Size = New System.Drawing.Size(53, 20)
        Me.edTm_codpaga.TabIndex = 47
        Me.edTm_codpaga.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codpaga.TextInt = CType(0, Long)
        '
        'lbTm_vettor
        '
        Me.lbTm_vettor.AutoSize = True
        Me.lbTm_vettor.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_vettor.Location = New System.Drawing.Point(2, 107)
        Me.lbTm_vettor.Name = "lbTm_vettor"
        Me.lbTm_vettor.NTSDbField = ""
        Me.lbTm_vettor.Size = New System.Drawing.Size(43, 13)
        Me.lbTm_vettor.TabIndex = 55
        Me.lbTm_vettor.Text = "Vettore"
        Me.lbTm_vettor.Tooltip = ""
        Me.lbTm_vettor.UseMnemonic = False
        '
        'edTm_listino
        '
        Me.edTm_listino.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_listino.Enabled = False
        Me.edTm_listino.Location = New System.Drawing.Point(94, 11)
        Me.edTm_listino.Name = "edTm_listino"
        Me.edTm_listino.NTSDbField = ""
        Me.edTm_listino.NTSFormat = "0"
        Me.edTm_listino.NTSForzaVisZoom = False
        Me.edTm_listino.NTSOldValue = ""
        Me.edTm_listino.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_listino.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_listino.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_listino.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_listino.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_listino.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_listino.Properties.AutoHeight = False
        Me.edTm_listino.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_listino.Properties.MaxLength = 65536
        Me.edTm_listino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_listino.Size = New System.Drawing.Size(53, 20)
        Me.edTm_listino.TabIndex = 46
        Me.edTm_listino.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_listino.TextInt = CType(0, Long)
        '
        'fmCa
        '
        Me.fmCa.AllowDrop = True
        Me.fmCa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fmCa.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmCa.Appearance.Options.UseBackColor = True
        Me.fmCa.Controls.Add(Me.edTm_subcommeca)
        Me.fmCa.Controls.Add(Me.lbTm_subcommeca)
        Me.fmCa.Controls.Add(Me.lbXx_commeca)
        Me.fmCa.Controls.Add(Me.lbXx_codcena)
        Me.fmCa.Controls.Add(Me.edTm_codcena)
        Me.fmCa.Controls.Add(Me.edTm_commeca)
        Me.fmCa.Controls.Add(Me.lbTm_codcena)
        Me.fmCa.Controls.Add(Me.lbTm_commeca)
        Me.fmCa.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmCa.Location = New System.Drawing.Point(6, 268)
        Me.fmCa.Name = "fmCa"
        Me.fmCa.Size = New System.Drawing.Size(359, 92)
        Me.fmCa.TabIndex = 8
        Me.fmCa.Text = "Contabilità ind."
        '
        'edTm_subcommeca
        '
        Me.edTm_subcommeca.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_subcommeca.Enabled = False
        Me.edTm_subcommeca.Location = New System.Drawing.Point(88, 43)
        Me.edTm_subcommeca.Name = "edTm_subcommeca"
        Me.edTm_subcommeca.NTSDbField = ""
        Me.edTm_subcommeca.NTSForzaVisZoom = False
        Me.edTm_subcommeca.NTSOldValue = ""
        Me.edTm_subcommeca.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_subcommeca.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_subcommeca.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_subcommeca.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_subcommeca.Properties.AutoHeight = False
        Me.edTm_subcommeca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_subcommeca.Properties.MaxLength = 65536
        Me.edTm_subcommeca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_subcommeca.Size = New System.Drawing.Size(52, 20)
        Me.edTm_subcommeca.TabIndex = 57
        Me.edTm_subcommeca.TextStr = ""
        '
        'lbTm_subcommeca
        '
        Me.lbTm_subcommeca.AutoSize = True
        Me.lbTm_subcommeca.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_subcommeca.Location = New System.Drawing.Point(4, 46)
        Me.lbTm_subcommeca.Name = "lbTm_subcommeca"
        Me.lbTm_subcommeca.NTSDbField = ""
        Me.lbTm_subcommeca.Size = New System.Drawing.Size(59, 13)
        Me.lbTm_subcommeca.TabIndex = 56
        Me.lbTm_subcommeca.Text = "Sub comm."
        Me.lbTm_subcommeca.Tooltip = ""
        Me.lbTm_subcommeca.UseMnemonic = False
        '
        'lbXx_commeca
        '
        Me.lbXx_commeca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_commeca.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_commeca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_commeca.Location = New System.Drawing.Point(174, 21)
        Me.lbXx_commeca.Name = "lbXx_commeca"
        Me.lbXx_commeca.NTSDbField = ""
        Me.lbXx_commeca.Size = New System.Drawing.Size(180, 20)
        Me.lbXx_commeca.TabIndex = 55
        Me.lbXx_commeca.Tooltip = ""
        Me.lbXx_commeca.UseMnemonic = False
        '
        'lbXx_codcena
        '
        Me.lbXx_codcena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codcena.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcena.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcena.Location = New System.Drawing.Point(143, 65)
        Me.lbXx_codcena.Name = "lbXx_codcena"
        Me.lbXx_codcena.NTSDbField = ""
        Me.lbXx_codcena.Size = New System.Drawing.Size(211, 20)
        Me.lbXx_codcena.TabIndex = 53
        Me.lbXx_codcena.Tooltip = ""
        Me.lbXx_codcena.UseMnemonic = False
        '
        'edTm_codcena
        '
        Me.edTm_codcena.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codcena.Location = New System.Drawing.Point(88, 65)
        Me.edTm_codcena.Name = "edTm_codcena"
        Me.edTm_codcena.NTSDbField = ""
        Me.edTm_codcena.NTSFormat = "0"
        Me.edTm_codcena.NTSForzaVisZoom = False
        Me.edTm_codcena.NTSOldValue = ""
        Me.edTm_codcena.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codcena.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codcena.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codcena.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codcena.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codcena.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codcena.Properties.AutoHeight = False
        Me.edTm_codcena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codcena.Properties.MaxLength = 65536
        Me.edTm_codcena.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codcena.Size = New System.Drawing.Size(52, 20)
        Me.edTm_codcena.TabIndex = 51
        Me.edTm_codcena.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codcena.TextInt = CType(0, Long)
        '
        'edTm_commeca
        '
        Me.edTm_commeca.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_commeca.Enabled = False
        Me.edTm_commeca.Location = New System.Drawing.Point(88, 21)
        Me.edTm_commeca.Name = "edTm_commeca"
        Me.edTm_commeca.NTSDbField = ""
        Me.edTm_commeca.NTSFormat = "0"
        Me.edTm_commeca.NTSForzaVisZoom = False
        Me.edTm_commeca.NTSOldValue = ""
        Me.edTm_commeca.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_commeca.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_commeca.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_commeca.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_commeca.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_commeca.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_commeca.Properties.AutoHeight = False
        Me.edTm_commeca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_commeca.Properties.MaxLength = 65536
        Me.edTm_commeca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_commeca.Size = New System.Drawing.Size(83, 20)
        Me.edTm_commeca.TabIndex = 47
        Me.edTm_commeca.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_commeca.TextInt = CType(0, Long)
        '
        'lbTm_codcena
        '
        Me.lbTm_codcena.AutoSize = True
        Me.lbTm_codcena.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codcena.Location = New System.Drawing.Point(4, 68)
        Me.lbTm_codcena.Name = "lbTm_codcena"
        Me.lbTm_codcena.NTSDbField = ""
        Me.lbTm_codcena.Size = New System.Drawing.Size(40, 13)
        Me.lbTm_codcena.TabIndex = 7
        Me.lbTm_codcena.Text = "Centro"
        Me.lbTm_codcena.Tooltip = ""
        Me.lbTm_codcena.UseMnemonic = False
        '
        'lbTm_commeca
        '
        Me.lbTm_commeca.AutoSize = True
        Me.lbTm_commeca.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_commeca.Location = New System.Drawing.Point(4, 24)
        Me.lbTm_commeca.Name = "lbTm_commeca"
        Me.lbTm_commeca.NTSDbField = ""
        Me.lbTm_commeca.Size = New System.Drawing.Size(58, 13)
        Me.lbTm_commeca.TabIndex = 6
        Me.lbTm_commeca.Text = "Commessa"
        Me.lbTm_commeca.Tooltip = ""
        Me.lbTm_commeca.UseMnemonic = False
        '
        'lbScontiTesta
        '
        Me.lbScontiTesta.AutoSize = True
        Me.lbScontiTesta.BackColor = System.Drawing.Color.Transparent
        Me.lbScontiTesta.Location = New System.Drawing.Point(184, 14)
        Me.lbScontiTesta.Name = "lbScontiTesta"
        Me.lbScontiTesta.NTSDbField = ""
        Me.lbScontiTesta.Size = New System.Drawing.Size(77, 13)
        Me.lbScontiTesta.TabIndex = 7
        Me.lbScontiTesta.Text = "Sconti generali"
        Me.lbScontiTesta.Tooltip = ""
        Me.lbScontiTesta.UseMnemonic = False
        '
        'fmBanca
        '
        Me.fmBanca.AllowDrop = True
        Me.fmBanca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fmBanca.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmBanca.Appearance.Options.UseBackColor = True
        Me.fmBanca.Controls.Add(Me.ckTm_autpag)
        Me.fmBanca.Controls.Add(Me.lbXx_codbanc)
        Me.fmBanca.Controls.Add(Me.edTm_codbanc)
        Me.fmBanca.Controls.Add(Me.lbTm_codbanc)
        Me.fmBanca.Controls.Add(Me.edTm_banc2)
        Me.fmBanca.Controls.Add(Me.edTm_banc1)
        Me.fmBanca.Controls.Add(Me.edTm_cab)
        Me.fmBanca.Controls.Add(Me.edTm_abi)
        Me.fmBanca.Controls.Add(Me.lbTm_cab)
        Me.fmBanca.Controls.Add(Me.lbTm_abi)
        Me.fmBanca.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmBanca.Location = New System.Drawing.Point(6, 172)
        Me.fmBanca.Name = "fmBanca"
        Me.fmBanca.Size = New System.Drawing.Size(359, 90)
        Me.fmBanca.TabIndex = 6
        Me.fmBanca.Text = "Banca d'appoggio"
        '
        'ckTm_autpag
        '
        Me.ckTm_autpag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckTm_autpag.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_autpag.Location = New System.Drawing.Point(280, 69)
        Me.ckTm_autpag.Name = "ckTm_autpag"
        Me.ckTm_autpag.NTSCheckValue = "S"
        Me.ckTm_autpag.NTSUnCheckValue = "N"
        Me.ckTm_autpag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_autpag.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_autpag.Properties.AutoHeight = False
        Me.ckTm_autpag.Properties.Caption = "Aut. pag."
        Me.ckTm_autpag.Size = New System.Drawing.Size(74, 19)
        Me.ckTm_autpag.TabIndex = 54
        '
        'lbXx_codbanc
        '
        Me.lbXx_codbanc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codbanc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codbanc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codbanc.Location = New System.Drawing.Point(144, 66)
        Me.lbXx_codbanc.Name = "lbXx_codbanc"
        Me.lbXx_codbanc.NTSDbField = ""
        Me.lbXx_codbanc.Size = New System.Drawing.Size(130, 20)
        Me.lbXx_codbanc.TabIndex = 53
        Me.lbXx_codbanc.Tooltip = ""
        Me.lbXx_codbanc.UseMnemonic = False
        '
        'edTm_codbanc
        '
        Me.edTm_codbanc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codbanc.Location = New System.Drawing.Point(88, 66)
        Me.edTm_codbanc.Name = "edTm_codbanc"
        Me.edTm_codbanc.NTSDbField = ""
        Me.edTm_codbanc.NTSFormat = "0"
        Me.edTm_codbanc.NTSForzaVisZoom = False
        Me.edTm_codbanc.NTSOldValue = ""
        Me.edTm_codbanc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codbanc.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codbanc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codbanc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codbanc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codbanc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codbanc.Properties.AutoHeight = False
        Me.edTm_codbanc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codbanc.Properties.MaxLength = 65536
        Me.edTm_codbanc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codbanc.Size = New System.Drawing.Size(52, 20)
        Me.edTm_codbanc.TabIndex = 52
        Me.edTm_codbanc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codbanc.TextInt = CType(0, Long)
        '
        'lbTm_codbanc
        '
        Me.lbTm_codbanc.AutoSize = True
        Me.lbTm_codbanc.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codbanc.Location = New System.Drawing.Point(7, 69)
        Me.lbTm_codbanc.Name = "lbTm_codbanc"
        Me.lbTm_codbanc.NTSDbField = ""
        Me.lbTm_codbanc.Size = New System.Drawing.Size(55, 13)
        Me.lbTm_codbanc.TabIndex = 51
        Me.lbTm_codbanc.Text = "Ns. Banca"
        Me.lbTm_codbanc.Tooltip = ""
        Me.lbTm_codbanc.UseMnemonic = False
        '
        'edTm_banc2
        '
        Me.edTm_banc2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edTm_banc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_banc2.Location = New System.Drawing.Point(144, 44)
        Me.edTm_banc2.Name = "edTm_banc2"
        Me.edTm_banc2.NTSDbField = ""
        Me.edTm_banc2.NTSForzaVisZoom = False
        Me.edTm_banc2.NTSOldValue = ""
        Me.edTm_banc2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_banc2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_banc2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_banc2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_banc2.Properties.AutoHeight = False
        Me.edTm_banc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_banc2.Properties.MaxLength = 65536
        Me.edTm_banc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_banc2.Size = New System.Drawing.Size(210, 20)
    End Sub

#End Region

End Class
