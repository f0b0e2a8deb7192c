Partial Class FRMVEDTS1
    Inherits SytaVan.FRM__CHIL

    'Form esegue override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Public WithEvents edTm_impsca_1 As SytaVan.NTSTextBoxNum
    Public WithEvents cmdAnnulla As SytaVan.NTSButton
    Public WithEvents cmdOk As SytaVan.NTSButton
    Public WithEvents lb1 As SytaVan.NTSLabel
    Public WithEvents lb5 As SytaVan.NTSLabel
    Public WithEvents lb4 As SytaVan.NTSLabel
    Public WithEvents lb3 As SytaVan.NTSLabel
    Public WithEvents lb2 As SytaVan.NTSLabel
    Public WithEvents edTm_impsca_5 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impsca_4 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impsca_3 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impsca_2 As SytaVan.NTSTextBoxNum
    Public WithEvents lb8 As SytaVan.NTSLabel
    Public WithEvents edTm_impsca_8 As SytaVan.NTSTextBoxNum
    Public WithEvents lb7 As SytaVan.NTSLabel
    Public WithEvents edTm_impsca_7 As SytaVan.NTSTextBoxNum
    Public WithEvents lb6 As SytaVan.NTSLabel
    Public WithEvents edTm_impsca_6 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_datsca_8 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_datsca_7 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_datsca_6 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_datsca_5 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_datsca_4 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_datsca_3 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_datsca_2 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_datsca_1 As SytaVan.NTSTextBoxData
    Public WithEvents edTm_impscav_8 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impscav_7 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impscav_6 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impscav_5 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impscav_4 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impscav_3 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impscav_2 As SytaVan.NTSTextBoxNum
    Public WithEvents edTm_impscav_1 As SytaVan.NTSTextBoxNum
    Public WithEvents lbImportoValuta As SytaVan.NTSLabel
    Public WithEvents lbImporto As SytaVan.NTSLabel
    Public WithEvents lbScadenza As SytaVan.NTSLabel
    Public WithEvents lbTipo As SytaVan.NTSLabel
    Public WithEvents cbTm_tippaga_8 As SytaVan.NTSComboBox
    Public WithEvents cbTm_tippaga_7 As SytaVan.NTSComboBox
    Public WithEvents cbTm_tippaga_6 As SytaVan.NTSComboBox
    Public WithEvents cbTm_tippaga_5 As SytaVan.NTSComboBox
    Public WithEvents cbTm_tippaga_4 As SytaVan.NTSComboBox
    Public WithEvents cbTm_tippaga_3 As SytaVan.NTSComboBox
    Public WithEvents cbTm_tippaga_2 As SytaVan.NTSComboBox
    Public WithEvents cbTm_tippaga_1 As SytaVan.NTSComboBox
    Public WithEvents pnSpese As SytaVan.NTSPanel
    Public Overridable Sub InitializeComponent()
        Me.edTm_impsca_1 = New SytaVan.NTSTextBoxNum()
        Me.cmdAnnulla = New SytaVan.NTSButton()
        Me.cmdOk = New SytaVan.NTSButton()
        Me.lb1 = New SytaVan.NTSLabel()
        Me.pnSpese = New SytaVan.NTSPanel()
        Me.cbTm_tippaga_8 = New SytaVan.NTSComboBox()
        Me.cbTm_tippaga_7 = New SytaVan.NTSComboBox()
        Me.cbTm_tippaga_6 = New SytaVan.NTSComboBox()
        Me.cbTm_tippaga_5 = New SytaVan.NTSComboBox()
        Me.cbTm_tippaga_4 = New SytaVan.NTSComboBox()
        Me.cbTm_tippaga_3 = New SytaVan.NTSComboBox()
        Me.cbTm_tippaga_2 = New SytaVan.NTSComboBox()
        Me.cbTm_tippaga_1 = New SytaVan.NTSComboBox()
        Me.edTm_datsca_8 = New SytaVan.NTSTextBoxData()
        Me.edTm_datsca_7 = New SytaVan.NTSTextBoxData()
        Me.edTm_datsca_6 = New SytaVan.NTSTextBoxData()
        Me.edTm_datsca_5 = New SytaVan.NTSTextBoxData()
        Me.edTm_datsca_4 = New SytaVan.NTSTextBoxData()
        Me.edTm_datsca_3 = New SytaVan.NTSTextBoxData()
        Me.edTm_datsca_2 = New SytaVan.NTSTextBoxData()
        Me.edTm_datsca_1 = New SytaVan.NTSTextBoxData()
        Me.edTm_impscav_8 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impscav_7 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impscav_6 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impscav_5 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impscav_4 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impscav_3 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impscav_2 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impscav_1 = New SytaVan.NTSTextBoxNum()
        Me.lbImportoValuta = New SytaVan.NTSLabel()
        Me.lbImporto = New SytaVan.NTSLabel()
        Me.lbScadenza = New SytaVan.NTSLabel()
        Me.lbTipo = New SytaVan.NTSLabel()
        Me.lb8 = New SytaVan.NTSLabel()
        Me.edTm_impsca_8 = New SytaVan.NTSTextBoxNum()
        Me.lb7 = New SytaVan.NTSLabel()
        Me.edTm_impsca_7 = New SytaVan.NTSTextBoxNum()
        Me.lb6 = New SytaVan.NTSLabel()
        Me.edTm_impsca_6 = New SytaVan.NTSTextBoxNum()
        Me.lb5 = New SytaVan.NTSLabel()
        Me.lb4 = New SytaVan.NTSLabel()
        Me.lb3 = New SytaVan.NTSLabel()
        Me.lb2 = New SytaVan.NTSLabel()
        Me.edTm_impsca_5 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impsca_4 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impsca_3 = New SytaVan.NTSTextBoxNum()
        Me.edTm_impsca_2 = New SytaVan.NTSTextBoxNum()
        CType(Me.edTm_impsca_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnSpese, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnSpese.SuspendLayout()
        CType(Me.cbTm_tippaga_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_tippaga_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_tippaga_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_tippaga_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_tippaga_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_tippaga_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_tippaga_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTm_tippaga_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_datsca_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impscav_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impsca_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impsca_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impsca_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impsca_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impsca_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impsca_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTm_impsca_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'edTm_impsca_1
        '
        Me.edTm_impsca_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_1.EditValue = "0"
        Me.edTm_impsca_1.Location = New System.Drawing.Point(255, 24)
        Me.edTm_impsca_1.Name = "edTm_impsca_1"
        Me.edTm_impsca_1.NTSDbField = ""
        Me.edTm_impsca_1.NTSFormat = "0"
        Me.edTm_impsca_1.NTSForzaVisZoom = False
        Me.edTm_impsca_1.NTSOldValue = ""
        Me.edTm_impsca_1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_1.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_1.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_1.Properties.MaxLength = 9
        Me.edTm_impsca_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_1.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_1.TabIndex = 8
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(473, 36)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(105, 22)
        Me.cmdAnnulla.TabIndex = 1
        Me.cmdAnnulla.Text = "&Annulla"
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(473, 7)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(105, 22)
        Me.cmdOk.TabIndex = 2
        Me.cmdOk.Text = "&Conferma"
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.BackColor = System.Drawing.Color.Transparent
        Me.lb1.Location = New System.Drawing.Point(3, 28)
        Me.lb1.Name = "lb1"
        Me.lb1.NTSDbField = ""
        Me.lb1.Size = New System.Drawing.Size(17, 13)
        Me.lb1.TabIndex = 3
        Me.lb1.Text = "1:"
        '
        'pnSpese
        '
        Me.pnSpese.AllowDrop = True
        Me.pnSpese.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnSpese.Appearance.Options.UseBackColor = True
        Me.pnSpese.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_8)
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_7)
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_6)
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_5)
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_4)
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_3)
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_2)
        Me.pnSpese.Controls.Add(Me.cbTm_tippaga_1)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_8)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_7)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_6)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_5)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_4)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_3)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_2)
        Me.pnSpese.Controls.Add(Me.edTm_datsca_1)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_8)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_7)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_6)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_5)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_4)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_3)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_2)
        Me.pnSpese.Controls.Add(Me.edTm_impscav_1)
        Me.pnSpese.Controls.Add(Me.lbImportoValuta)
        Me.pnSpese.Controls.Add(Me.lbImporto)
        Me.pnSpese.Controls.Add(Me.lbScadenza)
        Me.pnSpese.Controls.Add(Me.lbTipo)
        Me.pnSpese.Controls.Add(Me.lb8)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_8)
        Me.pnSpese.Controls.Add(Me.lb7)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_7)
        Me.pnSpese.Controls.Add(Me.lb6)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_6)
        Me.pnSpese.Controls.Add(Me.lb5)
        Me.pnSpese.Controls.Add(Me.lb4)
        Me.pnSpese.Controls.Add(Me.lb3)
        Me.pnSpese.Controls.Add(Me.lb2)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_5)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_4)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_3)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_2)
        Me.pnSpese.Controls.Add(Me.lb1)
        Me.pnSpese.Controls.Add(Me.edTm_impsca_1)
        Me.pnSpese.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnSpese.Location = New System.Drawing.Point(2, 8)
        Me.pnSpese.Name = "pnSpese"
        Me.pnSpese.Size = New System.Drawing.Size(465, 233)
        Me.pnSpese.TabIndex = 9
        Me.pnSpese.Text = "SolnonexPanel1"
        '
        'cbTm_tippaga_8
        '
        Me.cbTm_tippaga_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_8.DataSource = Nothing
        Me.cbTm_tippaga_8.DisplayMember = ""
        Me.cbTm_tippaga_8.Location = New System.Drawing.Point(26, 206)
        Me.cbTm_tippaga_8.Name = "cbTm_tippaga_8"
        Me.cbTm_tippaga_8.NTSDbField = ""
        Me.cbTm_tippaga_8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_8.Properties.DropDownRows = 30
        Me.cbTm_tippaga_8.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_8.SelectedValue = ""
        Me.cbTm_tippaga_8.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_8.TabIndex = 50
        Me.cbTm_tippaga_8.ValueMember = ""
        '
        'cbTm_tippaga_7
        '
        Me.cbTm_tippaga_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_7.DataSource = Nothing
        Me.cbTm_tippaga_7.DisplayMember = ""
        Me.cbTm_tippaga_7.Location = New System.Drawing.Point(26, 180)
        Me.cbTm_tippaga_7.Name = "cbTm_tippaga_7"
        Me.cbTm_tippaga_7.NTSDbField = ""
        Me.cbTm_tippaga_7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_7.Properties.DropDownRows = 30
        Me.cbTm_tippaga_7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_7.SelectedValue = ""
        Me.cbTm_tippaga_7.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_7.TabIndex = 49
        Me.cbTm_tippaga_7.ValueMember = ""
        '
        'cbTm_tippaga_6
        '
        Me.cbTm_tippaga_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_6.DataSource = Nothing
        Me.cbTm_tippaga_6.DisplayMember = ""
        Me.cbTm_tippaga_6.Location = New System.Drawing.Point(26, 154)
        Me.cbTm_tippaga_6.Name = "cbTm_tippaga_6"
        Me.cbTm_tippaga_6.NTSDbField = ""
        Me.cbTm_tippaga_6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_6.Properties.DropDownRows = 30
        Me.cbTm_tippaga_6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_6.SelectedValue = ""
        Me.cbTm_tippaga_6.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_6.TabIndex = 48
        Me.cbTm_tippaga_6.ValueMember = ""
        '
        'cbTm_tippaga_5
        '
        Me.cbTm_tippaga_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_5.DataSource = Nothing
        Me.cbTm_tippaga_5.DisplayMember = ""
        Me.cbTm_tippaga_5.Location = New System.Drawing.Point(26, 128)
        Me.cbTm_tippaga_5.Name = "cbTm_tippaga_5"
        Me.cbTm_tippaga_5.NTSDbField = ""
        Me.cbTm_tippaga_5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_5.Properties.DropDownRows = 30
        Me.cbTm_tippaga_5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_5.SelectedValue = ""
        Me.cbTm_tippaga_5.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_5.TabIndex = 47
        Me.cbTm_tippaga_5.ValueMember = ""
        '
        'cbTm_tippaga_4
        '
        Me.cbTm_tippaga_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_4.DataSource = Nothing
        Me.cbTm_tippaga_4.DisplayMember = ""
        Me.cbTm_tippaga_4.Location = New System.Drawing.Point(26, 102)
        Me.cbTm_tippaga_4.Name = "cbTm_tippaga_4"
        Me.cbTm_tippaga_4.NTSDbField = ""
        Me.cbTm_tippaga_4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_4.Properties.DropDownRows = 30
        Me.cbTm_tippaga_4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_4.SelectedValue = ""
        Me.cbTm_tippaga_4.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_4.TabIndex = 46
        Me.cbTm_tippaga_4.ValueMember = ""
        '
        'cbTm_tippaga_3
        '
        Me.cbTm_tippaga_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_3.DataSource = Nothing
        Me.cbTm_tippaga_3.DisplayMember = ""
        Me.cbTm_tippaga_3.Location = New System.Drawing.Point(26, 76)
        Me.cbTm_tippaga_3.Name = "cbTm_tippaga_3"
        Me.cbTm_tippaga_3.NTSDbField = ""
        Me.cbTm_tippaga_3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_3.Properties.DropDownRows = 30
        Me.cbTm_tippaga_3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_3.SelectedValue = ""
        Me.cbTm_tippaga_3.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_3.TabIndex = 45
        Me.cbTm_tippaga_3.ValueMember = ""
        '
        'cbTm_tippaga_2
        '
        Me.cbTm_tippaga_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_2.DataSource = Nothing
        Me.cbTm_tippaga_2.DisplayMember = ""
        Me.cbTm_tippaga_2.Location = New System.Drawing.Point(26, 50)
        Me.cbTm_tippaga_2.Name = "cbTm_tippaga_2"
        Me.cbTm_tippaga_2.NTSDbField = ""
        Me.cbTm_tippaga_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_2.Properties.DropDownRows = 30
        Me.cbTm_tippaga_2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_2.SelectedValue = ""
        Me.cbTm_tippaga_2.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_2.TabIndex = 44
        Me.cbTm_tippaga_2.ValueMember = ""
        '
        'cbTm_tippaga_1
        '
        Me.cbTm_tippaga_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTm_tippaga_1.DataSource = Nothing
        Me.cbTm_tippaga_1.DisplayMember = ""
        Me.cbTm_tippaga_1.Location = New System.Drawing.Point(26, 24)
        Me.cbTm_tippaga_1.Name = "cbTm_tippaga_1"
        Me.cbTm_tippaga_1.NTSDbField = ""
        Me.cbTm_tippaga_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTm_tippaga_1.Properties.DropDownRows = 30
        Me.cbTm_tippaga_1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTm_tippaga_1.SelectedValue = ""
        Me.cbTm_tippaga_1.Size = New System.Drawing.Size(117, 20)
        Me.cbTm_tippaga_1.TabIndex = 43
        Me.cbTm_tippaga_1.ValueMember = ""
        '
        'edTm_datsca_8
        '
        Me.edTm_datsca_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_8.Location = New System.Drawing.Point(149, 206)
        Me.edTm_datsca_8.Name = "edTm_datsca_8"
        Me.edTm_datsca_8.NTSDbField = ""
        Me.edTm_datsca_8.NTSForzaVisZoom = False
        Me.edTm_datsca_8.NTSOldValue = ""
        Me.edTm_datsca_8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_8.Properties.MaxLength = 65536
        Me.edTm_datsca_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_8.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_8.TabIndex = 42
        '
        'edTm_datsca_7
        '
        Me.edTm_datsca_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_7.Location = New System.Drawing.Point(149, 180)
        Me.edTm_datsca_7.Name = "edTm_datsca_7"
        Me.edTm_datsca_7.NTSDbField = ""
        Me.edTm_datsca_7.NTSForzaVisZoom = False
        Me.edTm_datsca_7.NTSOldValue = ""
        Me.edTm_datsca_7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_7.Properties.MaxLength = 65536
        Me.edTm_datsca_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_7.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_7.TabIndex = 41
        '
        'edTm_datsca_6
        '
        Me.edTm_datsca_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_6.Location = New System.Drawing.Point(149, 154)
        Me.edTm_datsca_6.Name = "edTm_datsca_6"
        Me.edTm_datsca_6.NTSDbField = ""
        Me.edTm_datsca_6.NTSForzaVisZoom = False
        Me.edTm_datsca_6.NTSOldValue = ""
        Me.edTm_datsca_6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_6.Properties.MaxLength = 65536
        Me.edTm_datsca_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_6.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_6.TabIndex = 40
        '
        'edTm_datsca_5
        '
        Me.edTm_datsca_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_5.Location = New System.Drawing.Point(149, 128)
        Me.edTm_datsca_5.Name = "edTm_datsca_5"
        Me.edTm_datsca_5.NTSDbField = ""
        Me.edTm_datsca_5.NTSForzaVisZoom = False
        Me.edTm_datsca_5.NTSOldValue = ""
        Me.edTm_datsca_5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_5.Properties.MaxLength = 65536
        Me.edTm_datsca_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_5.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_5.TabIndex = 39
        '
        'edTm_datsca_4
        '
        Me.edTm_datsca_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_4.Location = New System.Drawing.Point(149, 102)
        Me.edTm_datsca_4.Name = "edTm_datsca_4"
        Me.edTm_datsca_4.NTSDbField = ""
        Me.edTm_datsca_4.NTSForzaVisZoom = False
        Me.edTm_datsca_4.NTSOldValue = ""
        Me.edTm_datsca_4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_4.Properties.MaxLength = 65536
        Me.edTm_datsca_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_4.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_4.TabIndex = 38
        '
        'edTm_datsca_3
        '
        Me.edTm_datsca_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_3.Location = New System.Drawing.Point(149, 76)
        Me.edTm_datsca_3.Name = "edTm_datsca_3"
        Me.edTm_datsca_3.NTSDbField = ""
        Me.edTm_datsca_3.NTSForzaVisZoom = False
        Me.edTm_datsca_3.NTSOldValue = ""
        Me.edTm_datsca_3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_3.Properties.MaxLength = 65536
        Me.edTm_datsca_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_3.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_3.TabIndex = 37
        '
        'edTm_datsca_2
        '
        Me.edTm_datsca_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_2.Location = New System.Drawing.Point(149, 50)
        Me.edTm_datsca_2.Name = "edTm_datsca_2"
        Me.edTm_datsca_2.NTSDbField = ""
        Me.edTm_datsca_2.NTSForzaVisZoom = False
        Me.edTm_datsca_2.NTSOldValue = ""
        Me.edTm_datsca_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_2.Properties.MaxLength = 65536
        Me.edTm_datsca_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_2.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_2.TabIndex = 36
        '
        'edTm_datsca_1
        '
        Me.edTm_datsca_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_datsca_1.Location = New System.Drawing.Point(149, 24)
        Me.edTm_datsca_1.Name = "edTm_datsca_1"
        Me.edTm_datsca_1.NTSDbField = ""
        Me.edTm_datsca_1.NTSForzaVisZoom = False
        Me.edTm_datsca_1.NTSOldValue = ""
        Me.edTm_datsca_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_datsca_1.Properties.MaxLength = 65536
        Me.edTm_datsca_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_datsca_1.Size = New System.Drawing.Size(100, 20)
        Me.edTm_datsca_1.TabIndex = 35
        '
        'edTm_impscav_8
        '
        Me.edTm_impscav_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_8.EditValue = "0"
        Me.edTm_impscav_8.Location = New System.Drawing.Point(358, 206)
        Me.edTm_impscav_8.Name = "edTm_impscav_8"
        Me.edTm_impscav_8.NTSDbField = ""
        Me.edTm_impscav_8.NTSFormat = "0"
        Me.edTm_impscav_8.NTSForzaVisZoom = False
        Me.edTm_impscav_8.NTSOldValue = ""
        Me.edTm_impscav_8.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_8.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_8.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_8.Properties.MaxLength = 9
        Me.edTm_impscav_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_8.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_8.TabIndex = 34
        '
        'edTm_impscav_7
        '
        Me.edTm_impscav_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_7.EditValue = "0"
        Me.edTm_impscav_7.Location = New System.Drawing.Point(358, 180)
        Me.edTm_impscav_7.Name = "edTm_impscav_7"
        Me.edTm_impscav_7.NTSDbField = ""
        Me.edTm_impscav_7.NTSFormat = "0"
        Me.edTm_impscav_7.NTSForzaVisZoom = False
        Me.edTm_impscav_7.NTSOldValue = ""
        Me.edTm_impscav_7.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_7.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_7.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_7.Properties.MaxLength = 9
        Me.edTm_impscav_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_7.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_7.TabIndex = 33
        '
        'edTm_impscav_6
        '
        Me.edTm_impscav_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_6.EditValue = "0"
        Me.edTm_impscav_6.Location = New System.Drawing.Point(358, 154)
        Me.edTm_impscav_6.Name = "edTm_impscav_6"
        Me.edTm_impscav_6.NTSDbField = ""
        Me.edTm_impscav_6.NTSFormat = "0"
        Me.edTm_impscav_6.NTSForzaVisZoom = False
        Me.edTm_impscav_6.NTSOldValue = ""
        Me.edTm_impscav_6.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_6.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_6.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_6.Properties.MaxLength = 9
        Me.edTm_impscav_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_6.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_6.TabIndex = 32
        '
        'edTm_impscav_5
        '
        Me.edTm_impscav_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_5.EditValue = "0"
        Me.edTm_impscav_5.Location = New System.Drawing.Point(358, 128)
        Me.edTm_impscav_5.Name = "edTm_impscav_5"
        Me.edTm_impscav_5.NTSDbField = ""
        Me.edTm_impscav_5.NTSFormat = "0"
        Me.edTm_impscav_5.NTSForzaVisZoom = False
        Me.edTm_impscav_5.NTSOldValue = ""
        Me.edTm_impscav_5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_5.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_5.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_5.Properties.MaxLength = 9
        Me.edTm_impscav_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_5.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_5.TabIndex = 31
        '
        'edTm_impscav_4
        '
        Me.edTm_impscav_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_4.EditValue = "0"
        Me.edTm_impscav_4.Location = New System.Drawing.Point(358, 102)
        Me.edTm_impscav_4.Name = "edTm_impscav_4"
        Me.edTm_impscav_4.NTSDbField = ""
        Me.edTm_impscav_4.NTSFormat = "0"
        Me.edTm_impscav_4.NTSForzaVisZoom = False
        Me.edTm_impscav_4.NTSOldValue = ""
        Me.edTm_impscav_4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_4.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_4.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_4.Properties.MaxLength = 9
        Me.edTm_impscav_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_4.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_4.TabIndex = 30
        '
        'edTm_impscav_3
        '
        Me.edTm_impscav_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_3.EditValue = "0"
        Me.edTm_impscav_3.Location = New System.Drawing.Point(358, 76)
        Me.edTm_impscav_3.Name = "edTm_impscav_3"
        Me.edTm_impscav_3.NTSDbField = ""
        Me.edTm_impscav_3.NTSFormat = "0"
        Me.edTm_impscav_3.NTSForzaVisZoom = False
        Me.edTm_impscav_3.NTSOldValue = ""
        Me.edTm_impscav_3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_3.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_3.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_3.Properties.MaxLength = 9
        Me.edTm_impscav_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_3.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_3.TabIndex = 29
        '
        'edTm_impscav_2
        '
        Me.edTm_impscav_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_2.EditValue = "0"
        Me.edTm_impscav_2.Location = New System.Drawing.Point(358, 50)
        Me.edTm_impscav_2.Name = "edTm_impscav_2"
        Me.edTm_impscav_2.NTSDbField = ""
        Me.edTm_impscav_2.NTSFormat = "0"
        Me.edTm_impscav_2.NTSForzaVisZoom = False
        Me.edTm_impscav_2.NTSOldValue = ""
        Me.edTm_impscav_2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_2.Properties.MaxLength = 9
        Me.edTm_impscav_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_2.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_2.TabIndex = 28
        '
        'edTm_impscav_1
        '
        Me.edTm_impscav_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impscav_1.EditValue = "0"
        Me.edTm_impscav_1.Location = New System.Drawing.Point(358, 24)
        Me.edTm_impscav_1.Name = "edTm_impscav_1"
        Me.edTm_impscav_1.NTSDbField = ""
        Me.edTm_impscav_1.NTSFormat = "0"
        Me.edTm_impscav_1.NTSForzaVisZoom = False
        Me.edTm_impscav_1.NTSOldValue = ""
        Me.edTm_impscav_1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impscav_1.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impscav_1.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impscav_1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impscav_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impscav_1.Properties.MaxLength = 9
        Me.edTm_impscav_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impscav_1.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impscav_1.TabIndex = 27
        '
        'lbImportoValuta
        '
        Me.lbImportoValuta.AutoSize = True
        Me.lbImportoValuta.BackColor = System.Drawing.Color.Transparent
        Me.lbImportoValuta.Location = New System.Drawing.Point(366, 8)
        Me.lbImportoValuta.Name = "lbImportoValuta"
        Me.lbImportoValuta.NTSDbField = ""
        Me.lbImportoValuta.Size = New System.Drawing.Size(78, 13)
        Me.lbImportoValuta.TabIndex = 26
        Me.lbImportoValuta.Text = "Importo valuta"
        '
        'lbImporto
        '
        Me.lbImporto.AutoSize = True
        Me.lbImporto.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto.Location = New System.Drawing.Point(276, 8)
        Me.lbImporto.Name = "lbImporto"
        Me.lbImporto.NTSDbField = ""
        Me.lbImporto.Size = New System.Drawing.Size(45, 13)
        Me.lbImporto.TabIndex = 25
        Me.lbImporto.Text = "Importo"
        '
        'lbScadenza
        '
        Me.lbScadenza.AutoSize = True
        Me.lbScadenza.BackColor = System.Drawing.Color.Transparent
        Me.lbScadenza.Location = New System.Drawing.Point(165, 8)
        Me.lbScadenza.Name = "lbScadenza"
        Me.lbScadenza.NTSDbField = ""
        Me.lbScadenza.Size = New System.Drawing.Size(53, 13)
        Me.lbScadenza.TabIndex = 24
        Me.lbScadenza.Text = "Scadenza"
        '
        'lbTipo
        '
        Me.lbTipo.AutoSize = True
        Me.lbTipo.BackColor = System.Drawing.Color.Transparent
        Me.lbTipo.Location = New System.Drawing.Point(65, 8)
        Me.lbTipo.Name = "lbTipo"
        Me.lbTipo.NTSDbField = ""
        Me.lbTipo.Size = New System.Drawing.Size(27, 13)
        Me.lbTipo.TabIndex = 23
        Me.lbTipo.Text = "Tipo"
        '
        'lb8
        '
        Me.lb8.AutoSize = True
        Me.lb8.BackColor = System.Drawing.Color.Transparent
        Me.lb8.Location = New System.Drawing.Point(3, 209)
        Me.lb8.Name = "lb8"
        Me.lb8.NTSDbField = ""
        Me.lb8.Size = New System.Drawing.Size(17, 13)
        Me.lb8.TabIndex = 22
        Me.lb8.Text = "8:"
        '
        'edTm_impsca_8
        '
        Me.edTm_impsca_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_8.EditValue = "0"
        Me.edTm_impsca_8.Location = New System.Drawing.Point(255, 206)
        Me.edTm_impsca_8.Name = "edTm_impsca_8"
        Me.edTm_impsca_8.NTSDbField = ""
        Me.edTm_impsca_8.NTSFormat = "0"
        Me.edTm_impsca_8.NTSForzaVisZoom = False
        Me.edTm_impsca_8.NTSOldValue = ""
        Me.edTm_impsca_8.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_8.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_8.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_8.Properties.MaxLength = 9
        Me.edTm_impsca_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_8.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_8.TabIndex = 21
        '
        'lb7
        '
        Me.lb7.AutoSize = True
        Me.lb7.BackColor = System.Drawing.Color.Transparent
        Me.lb7.Location = New System.Drawing.Point(3, 183)
        Me.lb7.Name = "lb7"
        Me.lb7.NTSDbField = ""
        Me.lb7.Size = New System.Drawing.Size(17, 13)
        Me.lb7.TabIndex = 20
        Me.lb7.Text = "7:"
        '
        'edTm_impsca_7
        '
        Me.edTm_impsca_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_7.EditValue = "0"
        Me.edTm_impsca_7.Location = New System.Drawing.Point(255, 180)
        Me.edTm_impsca_7.Name = "edTm_impsca_7"
        Me.edTm_impsca_7.NTSDbField = ""
        Me.edTm_impsca_7.NTSFormat = "0"
        Me.edTm_impsca_7.NTSForzaVisZoom = False
        Me.edTm_impsca_7.NTSOldValue = ""
        Me.edTm_impsca_7.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_7.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_7.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_7.Properties.MaxLength = 9
        Me.edTm_impsca_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_7.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_7.TabIndex = 19
        '
        'lb6
        '
        Me.lb6.AutoSize = True
        Me.lb6.BackColor = System.Drawing.Color.Transparent
        Me.lb6.Location = New System.Drawing.Point(3, 157)
        Me.lb6.Name = "lb6"
        Me.lb6.NTSDbField = ""
        Me.lb6.Size = New System.Drawing.Size(17, 13)
        Me.lb6.TabIndex = 18
        Me.lb6.Text = "6:"
        '
        'edTm_impsca_6
        '
        Me.edTm_impsca_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_6.EditValue = "0"
        Me.edTm_impsca_6.Location = New System.Drawing.Point(255, 154)
        Me.edTm_impsca_6.Name = "edTm_impsca_6"
        Me.edTm_impsca_6.NTSDbField = ""
        Me.edTm_impsca_6.NTSFormat = "0"
        Me.edTm_impsca_6.NTSForzaVisZoom = False
        Me.edTm_impsca_6.NTSOldValue = ""
        Me.edTm_impsca_6.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_6.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_6.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_6.Properties.MaxLength = 9
        Me.edTm_impsca_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_6.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_6.TabIndex = 17
        '
        'lb5
        '
        Me.lb5.AutoSize = True
        Me.lb5.BackColor = System.Drawing.Color.Transparent
        Me.lb5.Location = New System.Drawing.Point(3, 131)
        Me.lb5.Name = "lb5"
        Me.lb5.NTSDbField = ""
        Me.lb5.Size = New System.Drawing.Size(17, 13)
        Me.lb5.TabIndex = 16
        Me.lb5.Text = "5:"
        '
        'lb4
        '
        Me.lb4.AutoSize = True
        Me.lb4.BackColor = System.Drawing.Color.Transparent
        Me.lb4.Location = New System.Drawing.Point(3, 105)
        Me.lb4.Name = "lb4"
        Me.lb4.NTSDbField = ""
        Me.lb4.Size = New System.Drawing.Size(17, 13)
        Me.lb4.TabIndex = 15
        Me.lb4.Text = "4:"
        '
        'lb3
        '
        Me.lb3.AutoSize = True
        Me.lb3.BackColor = System.Drawing.Color.Transparent
        Me.lb3.Location = New System.Drawing.Point(3, 79)
        Me.lb3.Name = "lb3"
        Me.lb3.NTSDbField = ""
        Me.lb3.Size = New System.Drawing.Size(17, 13)
        Me.lb3.TabIndex = 14
        Me.lb3.Text = "3:"
        '
        'lb2
        '
        Me.lb2.AutoSize = True
        Me.lb2.BackColor = System.Drawing.Color.Transparent
        Me.lb2.Location = New System.Drawing.Point(3, 53)
        Me.lb2.Name = "lb2"
        Me.lb2.NTSDbField = ""
        Me.lb2.Size = New System.Drawing.Size(17, 13)
        Me.lb2.TabIndex = 13
        Me.lb2.Text = "2:"
        '
        'edTm_impsca_5
        '
        Me.edTm_impsca_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_5.EditValue = "0"
        Me.edTm_impsca_5.Location = New System.Drawing.Point(255, 128)
        Me.edTm_impsca_5.Name = "edTm_impsca_5"
        Me.edTm_impsca_5.NTSDbField = ""
        Me.edTm_impsca_5.NTSFormat = "0"
        Me.edTm_impsca_5.NTSForzaVisZoom = False
        Me.edTm_impsca_5.NTSOldValue = ""
        Me.edTm_impsca_5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_5.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_5.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_5.Properties.MaxLength = 9
        Me.edTm_impsca_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_5.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_5.TabIndex = 12
        '
        'edTm_impsca_4
        '
        Me.edTm_impsca_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_4.EditValue = "0"
        Me.edTm_impsca_4.Location = New System.Drawing.Point(255, 102)
        Me.edTm_impsca_4.Name = "edTm_impsca_4"
        Me.edTm_impsca_4.NTSDbField = ""
        Me.edTm_impsca_4.NTSFormat = "0"
        Me.edTm_impsca_4.NTSForzaVisZoom = False
        Me.edTm_impsca_4.NTSOldValue = ""
        Me.edTm_impsca_4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_4.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_4.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_4.Properties.MaxLength = 9
        Me.edTm_impsca_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_4.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_4.TabIndex = 11
        '
        'edTm_impsca_3
        '
        Me.edTm_impsca_3.AllowDrop = True
        Me.edTm_impsca_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_3.EditValue = "0"
        Me.edTm_impsca_3.Location = New System.Drawing.Point(255, 76)
        Me.edTm_impsca_3.Name = "edTm_impsca_3"
        Me.edTm_impsca_3.NTSDbField = ""
        Me.edTm_impsca_3.NTSFormat = "0"
        Me.edTm_impsca_3.NTSForzaVisZoom = False
        Me.edTm_impsca_3.NTSOldValue = ""
        Me.edTm_impsca_3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_3.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_3.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_3.Properties.MaxLength = 9
        Me.edTm_impsca_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_3.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_3.TabIndex = 10
        '
        'edTm_impsca_2
        '
        Me.edTm_impsca_2.AllowDrop = True
        Me.edTm_impsca_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTm_impsca_2.EditValue = "0"
        Me.edTm_impsca_2.Location = New System.Drawing.Point(255, 50)
        Me.edTm_impsca_2.Name = "edTm_impsca_2"
        Me.edTm_impsca_2.NTSDbField = ""
        Me.edTm_impsca_2.NTSFormat = "0"
        Me.edTm_impsca_2.NTSForzaVisZoom = False
        Me.edTm_impsca_2.NTSOldValue = ""
        Me.edTm_impsca_2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTm_impsca_2.Properties.Appearance.Options.UseBackColor = True
        Me.edTm_impsca_2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTm_impsca_2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTm_impsca_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTm_impsca_2.Properties.MaxLength = 9
        Me.edTm_impsca_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTm_impsca_2.Size = New System.Drawing.Size(97, 20)
        Me.edTm_impsca_2.TabIndex = 9
        '
        'FRMVEDTS1
        '
        Me.ClientSize = New System.Drawing.Size(586, 242)
        Me.Controls.Add(Me.pnSpese)
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMVEDTS1"
        Me.Text = "Modifica rate scadenze"
        CType(Me.edTm_impsca_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnSpese, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnSpese.ResumeLayout(False)
        Me.pnSpese.PerformLayout()
        CType(Me.cbTm_tippaga_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_tippaga_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_tippaga_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_tippaga_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_tippaga_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_tippaga_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_tippaga_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTm_tippaga_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_datsca_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impscav_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impsca_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impsca_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impsca_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impsca_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impsca_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impsca_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTm_impsca_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
