Imports System.ComponentModel

Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository


Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.edTm_magaz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTm_magaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_magaz.Properties.MaxLength = 65536
        Me.edTm_magaz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_magaz.Size = New System.Drawing.Size(52, 20)
        Me.edTm_magaz.TabIndex = 51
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
        Me.edtm_codagen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtm_codagen.Properties.MaxLength = 65536
        Me.edtm_codagen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edtm_codagen.Size = New System.Drawing.Size(52, 20)
        Me.edtm_codagen.TabIndex = 48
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
        Me.edTm_tipobf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_tipobf.Properties.MaxLength = 65536
        Me.edTm_tipobf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_tipobf.Size = New System.Drawing.Size(52, 20)
        Me.edTm_tipobf.TabIndex = 47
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
        Me.tsFdin.SelectedTabPage = Me.TabPage1
        Me.tsFdin.Size = New System.Drawing.Size(747, 403)
        Me.tsFdin.TabIndex = 45
        Me.tsFdin.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4})
        '
        'FRMVEFDIN_F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(747, 519)
        Me.Controls.Add(Me.tsFdin)
        Me.Controls.Add(Me.pnTestataTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FRMVEFDIN_F"
        Me.NTSLastControlFocussed = Me.cbTipoDoc
        Me.Text = "FATTURAZIONE DIFFERITA INTERATTIVA"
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
        CType(Me.fmProvvigioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmProvvigioni.ResumeLayout(False)
        Me.fmProvvigioni.PerformLayout()
        CType(Me.ckTm_flprov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub

End Class
