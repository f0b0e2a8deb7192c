Partial Class FRMVEFDIN
    Inherits FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata utilizzando Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMVEFDIN))
        Me.edNumDoc.Properties.MaxLength = 65536
        Me.edNumDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNumDoc.Size = New System.Drawing.Size(80, 20)
        Me.edNumDoc.TabIndex = 4
        Me.edNumDoc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edNumDoc.TextInt = 0
        '
        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbApri, Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbZoom, Me.tlbStampa, Me.tlbStampaVideo, Me.tlbStampaPdf, Me.tlbGuida, Me.tlbEsci, Me.tlbStrumenti, Me.tlbImpostaStampante, Me.tlbZoomBanche, Me.tlbImportaPVR, Me.tlbOggettiAssociati, Me.tlbEmail, Me.tlbFlussoDoc})
        Me.NtsBarManager1.MaxItemId = 89
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApri), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbOggettiAssociati, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampa, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaVideo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbNuovo
        '
        Me.tlbNuovo.Caption = "Nuovo"
        Me.tlbNuovo.Glyph = CType(resources.GetObject("tlbNuovo.Glyph"), System.Drawing.Image)
        Me.tlbNuovo.Id = 0
        Me.tlbNuovo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.tlbNuovo.Name = "tlbNuovo"
        Me.tlbNuovo.Visible = True
        '
        'tlbApri
        '
        Me.tlbApri.Caption = "Apri"
        Me.tlbApri.Glyph = CType(resources.GetObject("tlbApri.Glyph"), System.Drawing.Image)
        Me.tlbApri.Id = 1
        Me.tlbApri.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.tlbApri.Name = "tlbApri"
        Me.tlbApri.Visible = True
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Glyph = CType(resources.GetObject("tlbSalva.Glyph"), System.Drawing.Image)
        Me.tlbSalva.Id = 2
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Glyph = CType(resources.GetObject("tlbRipristina.Glyph"), System.Drawing.Image)
        Me.tlbRipristina.Id = 4
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbCancella
        '
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Glyph = CType(resources.GetObject("tlbCancella.Glyph"), System.Drawing.Image)
        Me.tlbCancella.Id = 3
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
        Me.tlbZoom.Id = 5
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Glyph = CType(resources.GetObject("tlbStrumenti.Glyph"), System.Drawing.Image)
        Me.tlbStrumenti.Id = 15
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoomBanche), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImportaPVR), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbFlussoDoc), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImpostaStampante, True)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbStrumenti.Visible = True
        '
        'tlbZoomBanche
        '
        Me.tlbZoomBanche.Caption = "Zoom banche"
        Me.tlbZoomBanche.Id = 43
        Me.tlbZoomBanche.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys))
        Me.tlbZoomBanche.Name = "tlbZoomBanche"
        Me.tlbZoomBanche.NTSIsCheckBox = False
        Me.tlbZoomBanche.Visible = True
        '
        'tlbImportaPVR
        '
        Me.tlbImportaPVR.Caption = "Importa identificativo PVR"
        Me.tlbImportaPVR.Id = 75
        Me.tlbImportaPVR.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys))
        Me.tlbImportaPVR.Name = "tlbImportaPVR"
        Me.tlbImportaPVR.NTSIsCheckBox = False
        Me.tlbImportaPVR.Visible = True
        '
        'tlbFlussoDoc
        '
        Me.tlbFlussoDoc.Caption = "Apri analisi flusso documentale"
        Me.tlbFlussoDoc.Id = 88
        Me.tlbFlussoDoc.Name = "tlbFlussoDoc"
        Me.tlbFlussoDoc.Visible = True
        '
        'tlbEmail
        '
        Me.tlbEmail.Caption = "Visualizza e-mail scambiate"
        Me.tlbEmail.Id = 87
        Me.tlbEmail.Name = "tlbEmail"
        Me.tlbEmail.Visible = True
        '
        'tlbImpostaStampante
        '
        Me.tlbImpostaStampante.Caption = "Imposta Stampante"
        Me.tlbImpostaStampante.Id = 16
        Me.tlbImpostaStampante.Name = "tlbImpostaStampante"
        Me.tlbImpostaStampante.Visible = True
        '
        'tlbOggettiAssociati
        '
        Me.tlbOggettiAssociati.Caption = "Oggetti associati"
        Me.tlbOggettiAssociati.Glyph = CType(resources.GetObject("tlbOggettiAssociati.Glyph"), System.Drawing.Image)
        Me.tlbOggettiAssociati.Id = 86
        Me.tlbOggettiAssociati.Name = "tlbOggettiAssociati"
        Me.tlbOggettiAssociati.Visible = True
        '
        'tlbStampa
        '
        Me.tlbStampa.Caption = "Stampa"
        Me.tlbStampa.Glyph = CType(resources.GetObject("tlbStampa.Glyph"), System.Drawing.Image)
        Me.tlbStampa.Id = 9
        Me.tlbStampa.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.tlbStampa.Name = "tlbStampa"
        Me.tlbStampa.Visible = True
        '
        'tlbStampaVideo
        '
        Me.tlbStampaVideo.Caption = "StampaVideo"
        Me.tlbStampaVideo.Glyph = CType(resources.GetObject("tlbStampaVideo.Glyph"), System.Drawing.Image)
        Me.tlbStampaVideo.Id = 10
        Me.tlbStampaVideo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.tlbStampaVideo.Name = "tlbStampaVideo"
        Me.tlbStampaVideo.Visible = True
        '
        'tlbStampaPdf
        '
        Me.tlbStampaPdf.Caption = "StampaPdf"
        Me.tlbStampaPdf.Glyph = CType(resources.GetObject("tlbStampaPdf.Glyph"), System.Drawing.Image)
        Me.tlbStampaPdf.Id = 12
        Me.tlbStampaPdf.Name = "tlbStampaPdf"
        Me.tlbStampaPdf.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.Id = 13
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.Id = 14
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar"})
        '
        'TabPage4
        '
        Me.TabPage4.AllowDrop = True
        Me.TabPage4.Controls.Add(Me.pnNote)
        Me.TabPage4.Enable = True
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(738, 373)
        Me.TabPage4.Text = "&4 - Note"
        '
        'pnNote
        '
        Me.pnNote.AllowDrop = True
        Me.pnNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnNote.Appearance.Options.UseBackColor = True
        Me.pnNote.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnNote.Controls.Add(Me.edTm_note)
        Me.pnNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnNote.Location = New System.Drawing.Point(0, 0)
        Me.pnNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnNote.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnNote.Name = "pnNote"
        Me.pnNote.NTSActiveTrasparency = True
        Me.pnNote.Size = New System.Drawing.Size(738, 373)
        Me.pnNote.TabIndex = 0
        '
        'edTm_note
        '
        Me.edTm_note.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_note.Dock = System.Windows.Forms.DockStyle.Fill
        Me.edTm_note.Location = New System.Drawing.Point(0, 0)
        Me.edTm_note.Name = "edTm_note"
        Me.edTm_note.NTSDbField = ""
        Me.edTm_note.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.edTm_note.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_note.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_note.Size = New System.Drawing.Size(738, 373)
        Me.edTm_note.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.AllowDrop = True
        Me.TabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.TabPage2.Appearance.Header.Options.UseFont = True
        Me.TabPage2.Controls.Add(Me.pnVarie)
        Me.TabPage2.Enable = True
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(738, 373)
        Me.TabPage2.Text = "&2- DDT collegati / Varie"
        '
        'pnVarie
        '
        Me.pnVarie.AllowDrop = True
        Me.pnVarie.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnVarie.Appearance.Options.UseBackColor = True
        Me.pnVarie.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnVarie.Controls.Add(Me.pnPage4Fill)
        Me.pnVarie.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnVarie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnVarie.Location = New System.Drawing.Point(0, 0)
        Me.pnVarie.Name = "pnVarie"
        Me.pnVarie.NTSActiveTrasparency = True
        Me.pnVarie.Size = New System.Drawing.Size(738, 373)
        Me.pnVarie.TabIndex = 0
        Me.pnVarie.Text = "NtsPanel1"
        '
        'pnPage4Fill
        '
        Me.pnPage4Fill.AllowDrop = True
        Me.pnPage4Fill.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPage4Fill.Appearance.Options.UseBackColor = True
        Me.pnPage4Fill.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPage4Fill.Controls.Add(Me.pnPage4Bottom)
        Me.pnPage4Fill.Controls.Add(Me.pnDDT)
        Me.pnPage4Fill.Controls.Add(Me.pnGrid)
        Me.pnPage4Fill.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPage4Fill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPage4Fill.Location = New System.Drawing.Point(0, 0)
        Me.pnPage4Fill.Name = "pnPage4Fill"
        Me.pnPage4Fill.NTSActiveTrasparency = True
        Me.pnPage4Fill.Size = New System.Drawing.Size(738, 373)
        Me.pnPage4Fill.TabIndex = 94
        Me.pnPage4Fill.Text = "NtsPanel1"
        '
        'pnPage4Bottom
        '
        Me.pnPage4Bottom.AllowDrop = True
        Me.pnPage4Bottom.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPage4Bottom.Appearance.Options.UseBackColor = True
        Me.pnPage4Bottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPage4Bottom.Controls.Add(Me.fmDichiarazioni)
        Me.pnPage4Bottom.Controls.Add(Me.fmContabilizzato)
        Me.pnPage4Bottom.Controls.Add(Me.fmIntrastat)
        Me.pnPage4Bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPage4Bottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnPage4Bottom.Location = New System.Drawing.Point(0, 264)
        Me.pnPage4Bottom.Name = "pnPage4Bottom"
        Me.pnPage4Bottom.NTSActiveTrasparency = True
        Me.pnPage4Bottom.Size = New System.Drawing.Size(738, 109)
        Me.pnPage4Bottom.TabIndex = 107
        Me.pnPage4Bottom.Text = "NtsPanel1"
        '
        'fmContabilizzato
        '
        Me.fmContabilizzato.AllowDrop = True
        Me.fmContabilizzato.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmContabilizzato.Appearance.Options.UseBackColor = True
        Me.fmContabilizzato.Controls.Add(Me.edTm_nregiva)
        Me.fmContabilizzato.Controls.Add(Me.edTm_alfpro)
        Me.fmContabilizzato.Controls.Add(Me.lbTm_nregiva)
        Me.fmContabilizzato.Controls.Add(Me.edTm_numprot)
        Me.fmContabilizzato.Controls.Add(Me.lbTm_datregef)
        Me.fmContabilizzato.Controls.Add(Me.lbTm_numregef)
        Me.fmContabilizzato.Controls.Add(Me.edTm_datregef)
        Me.fmContabilizzato.Controls.Add(Me.edTm_numregef)
        Me.fmContabilizzato.Controls.Add(Me.ckTm_flcont)
        Me.fmContabilizzato.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmContabilizzato.Location = New System.Drawing.Point(6, 3)
        Me.fmContabilizzato.Name = "fmContabilizzato"
        Me.fmContabilizzato.Size = New System.Drawing.Size(230, 102)
        Me.fmContabilizzato.TabIndex = 108
        '
        'edTm_nregiva
        '
        Me.edTm_nregiva.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_nregiva.Enabled = False
        Me.edTm_nregiva.Location = New System.Drawing.Point(110, 76)
        Me.edTm_nregiva.Name = "edTm_nregiva"
        Me.edTm_nregiva.NTSDbField = ""
        Me.edTm_nregiva.NTSFormat = "0"
        Me.edTm_nregiva.NTSForzaVisZoom = False
        Me.edTm_nregiva.NTSOldValue = ""
        Me.edTm_nregiva.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_nregiva.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_nregiva.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_nregiva.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_nregiva.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_nregiva.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_nregiva.Properties.AutoHeight = False
        Me.edTm_nregiva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_nregiva.Properties.MaxLength = 65536
        Me.edTm_nregiva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_nregiva.Size = New System.Drawing.Size(25, 20)
        Me.edTm_nregiva.TabIndex = 105
        Me.edTm_nregiva.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_nregiva.TextInt = 0
        '
        'edTm_alfpro
        '
        Me.edTm_alfpro.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_alfpro.EditValue = " "
        Me.edTm_alfpro.Enabled = False
        Me.edTm_alfpro.Location = New System.Drawing.Point(137, 76)
        Me.edTm_alfpro.Name = "edTm_alfpro"
        Me.edTm_alfpro.NTSDbField = ""
        Me.edTm_alfpro.NTSForzaVisZoom = False
        Me.edTm_alfpro.NTSOldValue = " "
        Me.edTm_alfpro.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_alfpro.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_alfpro.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_alfpro.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_alfpro.Properties.AutoHeight = False
        Me.edTm_alfpro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_alfpro.Properties.MaxLength = 65536
        Me.edTm_alfpro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_alfpro.Size = New System.Drawing.Size(45, 20)
        Me.edTm_alfpro.TabIndex = 109
        Me.edTm_alfpro.TextStr = " "
        '
        'lbTm_nregiva
        '
        Me.lbTm_nregiva.AutoSize = True
        Me.lbTm_nregiva.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_nregiva.Location = New System.Drawing.Point(3, 80)
        Me.lbTm_nregiva.Name = "lbTm_nregiva"
        Me.lbTm_nregiva.NTSDbField = ""
        Me.lbTm_nregiva.Size = New System.Drawing.Size(108, 13)
        Me.lbTm_nregiva.TabIndex = 107
        Me.lbTm_nregiva.Text = "Reg. IVA/S.Prot/Prot"
        Me.lbTm_nregiva.Tooltip = ""
        Me.lbTm_nregiva.UseMnemonic = False
        '
        'edTm_numprot
        '
        Me.edTm_numprot.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_numprot.Enabled = False
        Me.edTm_numprot.Location = New System.Drawing.Point(184, 76)
        Me.edTm_numprot.Name = "edTm_numprot"
        Me.edTm_numprot.NTSDbField = ""
        Me.edTm_numprot.NTSFormat = "0"
        Me.edTm_numprot.NTSForzaVisZoom = False
        Me.edTm_numprot.NTSOldValue = ""
        Me.edTm_numprot.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_numprot.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_numprot.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_numprot.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_numprot.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_numprot.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_numprot.Properties.AutoHeight = False
        Me.edTm_numprot.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_numprot.Properties.MaxLength = 65536
        Me.edTm_numprot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_numprot.Size = New System.Drawing.Size(41, 20)
        Me.edTm_numprot.TabIndex = 106
        Me.edTm_numprot.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_numprot.TextInt = 0
        '
        'lbTm_datregef
        '
        Me.lbTm_datregef.AutoSize = True
        Me.lbTm_datregef.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_datregef.Location = New System.Drawing.Point(3, 28)
        Me.lbTm_datregef.Name = "lbTm_datregef"
        Me.lbTm_datregef.NTSDbField = ""
        Me.lbTm_datregef.Size = New System.Drawing.Size(30, 13)
        Me.lbTm_datregef.TabIndex = 104
        Me.lbTm_datregef.Text = "Data"
        Me.lbTm_datregef.Tooltip = ""
        Me.lbTm_datregef.UseMnemonic = False
        '
        'lbTm_numregef
        '
        Me.lbTm_numregef.AutoSize = True
        Me.lbTm_numregef.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_numregef.Location = New System.Drawing.Point(3, 53)
        Me.lbTm_numregef.Name = "lbTm_numregef"
        Me.lbTm_numregef.NTSDbField = ""
        Me.lbTm_numregef.Size = New System.Drawing.Size(44, 13)
        Me.lbTm_numregef.TabIndex = 103
        Me.lbTm_numregef.Text = "Numero"
        Me.lbTm_numregef.Tooltip = ""
        Me.lbTm_numregef.UseMnemonic = False
        '
        'edTm_datregef
        '
        Me.edTm_datregef.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datregef.EditValue = "01/01/2008"
        Me.edTm_datregef.Enabled = False
        Me.edTm_datregef.Location = New System.Drawing.Point(110, 25)
        Me.edTm_datregef.Name = "edTm_datregef"
        Me.edTm_datregef.NTSDbField = ""
        Me.edTm_datregef.NTSForzaVisZoom = False
        Me.edTm_datregef.NTSOldValue = ""
        Me.edTm_datregef.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_datregef.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_datregef.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_datregef.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_datregef.Properties.AutoHeight = False
        Me.edTm_datregef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datregef.Properties.MaxLength = 65536
        Me.edTm_datregef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datregef.Size = New System.Drawing.Size(115, 20)
        Me.edTm_datregef.TabIndex = 102
        Me.edTm_datregef.TextData = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'edTm_numregef
        '
        Me.edTm_numregef.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_numregef.Enabled = False
        Me.edTm_numregef.Location = New System.Drawing.Point(110, 50)
        Me.edTm_numregef.Name = "edTm_numregef"
        Me.edTm_numregef.NTSDbField = ""
        Me.edTm_numregef.NTSFormat = "0"
        Me.edTm_numregef.NTSForzaVisZoom = False
        Me.edTm_numregef.NTSOldValue = ""
        Me.edTm_numregef.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_numregef.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_numregef.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_numregef.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_numregef.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_numregef.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_numregef.Properties.AutoHeight = False
        Me.edTm_numregef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_numregef.Properties.MaxLength = 65536
        Me.edTm_numregef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_numregef.Size = New System.Drawing.Size(115, 20)
        Me.edTm_numregef.TabIndex = 99
        Me.edTm_numregef.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_numregef.TextInt = 0
        '
        'ckTm_flcont
        '
        Me.ckTm_flcont.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTm_flcont.Enabled = False
        Me.ckTm_flcont.Location = New System.Drawing.Point(0, 0)
        Me.ckTm_flcont.Name = "ckTm_flcont"
        Me.ckTm_flcont.NTSCheckValue = "S"
        Me.ckTm_flcont.NTSUnCheckValue = "N"
        Me.ckTm_flcont.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTm_flcont.Properties.Appearance.Options.UseBackColor = True
        Me.ckTm_flcont.Properties.AutoHeight = False
        Me.ckTm_flcont.Properties.Caption = "Fattura contabilizzata"
        Me.ckTm_flcont.Size = New System.Drawing.Size(135, 19)
        Me.ckTm_flcont.TabIndex = 93
        '
        'fmIntrastat
        '
        Me.fmIntrastat.AllowDrop = True
        Me.fmIntrastat.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmIntrastat.Appearance.Options.UseBackColor = True
        Me.fmIntrastat.Controls.Add(Me.edTm_codport)
        Me.fmIntrastat.Controls.Add(Me.lbXx_codrsta)
        Me.fmIntrastat.Controls.Add(Me.edTm_codrsta)
        Me.fmIntrastat.Controls.Add(Me.lbTm_codrsta)
        Me.fmIntrastat.Controls.Add(Me.lbXx_codport)
        Me.fmIntrastat.Controls.Add(Me.lbTm_codport)
        Me.fmIntrastat.Controls.Add(Me.lbXx_codntra)
        Me.fmIntrastat.Controls.Add(Me.edTm_codntra)
        Me.fmIntrastat.Controls.Add(Me.lbTm_codntra)
        Me.fmIntrastat.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmIntrastat.Location = New System.Drawing.Point(242, 3)
        Me.fmIntrastat.Name = "fmIntrastat"
        Me.fmIntrastat.Size = New System.Drawing.Size(277, 102)
        Me.fmIntrastat.TabIndex = 107
        Me.fmIntrastat.Text = "Intrastat"
        Me.fmIntrastat.Visible = False
        '
        'edTm_codport
        '
        Me.edTm_codport.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codport.EditValue = " "
        Me.edTm_codport.Enabled = False
        Me.edTm_codport.Location = New System.Drawing.Point(99, 50)
        Me.edTm_codport.Name = "edTm_codport"
        Me.edTm_codport.NTSDbField = ""
        Me.edTm_codport.NTSForzaVisZoom = False
        Me.edTm_codport.NTSOldValue = " "
        Me.edTm_codport.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codport.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codport.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codport.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codport.Properties.AutoHeight = False
        Me.edTm_codport.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codport.Properties.MaxLength = 65536
        Me.edTm_codport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codport.Size = New System.Drawing.Size(47, 20)
        Me.edTm_codport.TabIndex = 108
        Me.edTm_codport.TextStr = " "
        '
        'lbXx_codrsta
        '
        Me.lbXx_codrsta.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codrsta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codrsta.Location = New System.Drawing.Point(151, 73)
        Me.lbXx_codrsta.Name = "lbXx_codrsta"
        Me.lbXx_codrsta.NTSDbField = ""
        Me.lbXx_codrsta.Size = New System.Drawing.Size(121, 20)
        Me.lbXx_codrsta.TabIndex = 101
        Me.lbXx_codrsta.Tooltip = ""
        Me.lbXx_codrsta.UseMnemonic = False
        '
        'edTm_codrsta
        '
        Me.edTm_codrsta.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codrsta.Enabled = False
        Me.edTm_codrsta.Location = New System.Drawing.Point(99, 73)
        Me.edTm_codrsta.Name = "edTm_codrsta"
        Me.edTm_codrsta.NTSDbField = ""
        Me.edTm_codrsta.NTSFormat = "0"
        Me.edTm_codrsta.NTSForzaVisZoom = False
        Me.edTm_codrsta.NTSOldValue = ""
        Me.edTm_codrsta.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codrsta.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codrsta.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codrsta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codrsta.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codrsta.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codrsta.Properties.AutoHeight = False
        Me.edTm_codrsta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codrsta.Properties.MaxLength = 65536
        Me.edTm_codrsta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codrsta.Size = New System.Drawing.Size(47, 20)
        Me.edTm_codrsta.TabIndex = 100
        Me.edTm_codrsta.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codrsta.TextInt = 0
        '
        'lbTm_codrsta
        '
        Me.lbTm_codrsta.AutoSize = True
        Me.lbTm_codrsta.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codrsta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTm_codrsta.Location = New System.Drawing.Point(6, 76)
        Me.lbTm_codrsta.Name = "lbTm_codrsta"
        Me.lbTm_codrsta.NTSDbField = ""
        Me.lbTm_codrsta.Size = New System.Drawing.Size(88, 13)
        Me.lbTm_codrsta.TabIndex = 99
        Me.lbTm_codrsta.Text = "Regime statistico"
        Me.lbTm_codrsta.Tooltip = ""
        Me.lbTm_codrsta.UseMnemonic = False
        '
        'lbXx_codport
        '
        Me.lbXx_codport.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codport.Location = New System.Drawing.Point(152, 50)
        Me.lbXx_codport.Name = "lbXx_codport"
        Me.lbXx_codport.NTSDbField = ""
        Me.lbXx_codport.Size = New System.Drawing.Size(120, 20)
        Me.lbXx_codport.TabIndex = 98
        Me.lbXx_codport.Tooltip = ""
        Me.lbXx_codport.UseMnemonic = False
        '
        'lbTm_codport
        '
        Me.lbTm_codport.AutoSize = True
        Me.lbTm_codport.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codport.Location = New System.Drawing.Point(6, 53)
        Me.lbTm_codport.Name = "lbTm_codport"
        Me.lbTm_codport.NTSDbField = ""
        Me.lbTm_codport.Size = New System.Drawing.Size(54, 13)
        Me.lbTm_codport.TabIndex = 97
        Me.lbTm_codport.Text = "Trasporto"
        Me.lbTm_codport.Tooltip = ""
        Me.lbTm_codport.UseMnemonic = False
        '
        'lbXx_codntra
        '
        Me.lbXx_codntra.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codntra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codntra.Location = New System.Drawing.Point(152, 27)
        Me.lbXx_codntra.Name = "lbXx_codntra"
        Me.lbXx_codntra.NTSDbField = ""
        Me.lbXx_codntra.Size = New System.Drawing.Size(120, 20)
        Me.lbXx_codntra.TabIndex = 95
        Me.lbXx_codntra.Tooltip = ""
        Me.lbXx_codntra.UseMnemonic = False
        '
        'edTm_codntra
        '
        Me.edTm_codntra.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_codntra.Enabled = False
        Me.edTm_codntra.Location = New System.Drawing.Point(99, 27)
        Me.edTm_codntra.Name = "edTm_codntra"
        Me.edTm_codntra.NTSDbField = ""
        Me.edTm_codntra.NTSFormat = "0"
        Me.edTm_codntra.NTSForzaVisZoom = False
        Me.edTm_codntra.NTSOldValue = ""
        Me.edTm_codntra.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_codntra.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_codntra.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_codntra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_codntra.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTm_codntra.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_codntra.Properties.AutoHeight = False
        Me.edTm_codntra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_codntra.Properties.MaxLength = 65536
        Me.edTm_codntra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_codntra.Size = New System.Drawing.Size(47, 20)
        Me.edTm_codntra.TabIndex = 94
        Me.edTm_codntra.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTm_codntra.TextInt = 0
        '
        'lbTm_codntra
        '
        Me.lbTm_codntra.AutoSize = True
        Me.lbTm_codntra.BackColor = System.Drawing.Color.Transparent
        Me.lbTm_codntra.Location = New System.Drawing.Point(6, 30)
        Me.lbTm_codntra.Name = "lbTm_codntra"
        Me.lbTm_codntra.NTSDbField = ""
        Me.lbTm_codntra.Size = New System.Drawing.Size(83, 13)
        Me.lbTm_codntra.TabIndex = 93
        Me.lbTm_codntra.Text = "Natura transaz."
        Me.lbTm_codntra.Tooltip = ""
        Me.lbTm_codntra.UseMnemonic = False
        '
        'pnDDT
        '
        Me.pnDDT.AllowDrop = True
        Me.pnDDT.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnDDT.Appearance.Options.UseBackColor = True
        Me.pnDDT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnDDT.Controls.Add(Me.cmdDDTDel)
        Me.pnDDT.Controls.Add(Me.cmdDDTMod)
        Me.pnDDT.Controls.Add(Me.cmdDDTAdd)
        Me.pnDDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnDDT.Location = New System.Drawing.Point(605, 0)
        Me.pnDDT.Name = "pnDDT"
        Me.pnDDT.NTSActiveTrasparency = True
        Me.pnDDT.Size = New System.Drawing.Size(133, 260)
        Me.pnDDT.TabIndex = 8
        Me.pnDDT.Text = "NtsPanel1"
        '
        'cmdDDTDel
        '
        Me.cmdDDTDel.ImageText = ""
        Me.cmdDDTDel.Location = New System.Drawing.Point(7, 71)
        Me.cmdDDTDel.Name = "cmdDDTDel"
        Me.cmdDDTDel.NTSContextMenu = Nothing
        Me.cmdDDTDel.Size = New System.Drawing.Size(120, 28)
        Me.cmdDDTDel.TabIndex = 2
        Me.cmdDDTDel.Text = "&Rimuovi DDT"
        '
        'cmdDDTMod
        '
        Me.cmdDDTMod.ImageText = ""
        Me.cmdDDTMod.Location = New System.Drawing.Point(7, 37)
        Me.cmdDDTMod.Name = "cmdDDTMod"
        Me.cmdDDTMod.NTSContextMenu = Nothing
        Me.cmdDDTMod.Size = New System.Drawing.Size(120, 28)
        Me.cmdDDTMod.TabIndex = 1
        Me.cmdDDTMod.Text = "&Modifica DDT"
        '
        'cmdDDTAdd
        '
        Me.cmdDDTAdd.ImageText = ""
        Me.cmdDDTAdd.Location = New System.Drawing.Point(7, 3)
        Me.cmdDDTAdd.Name = "cmdDDTAdd"
        Me.cmdDDTAdd.NTSContextMenu = Nothing
        Me.cmdDDTAdd.Size = New System.Drawing.Size(120, 28)
        Me.cmdDDTAdd.TabIndex = 0
        Me.cmdDDTAdd.Text = "&Aggiungi DDT"
    End Sub


End Class
