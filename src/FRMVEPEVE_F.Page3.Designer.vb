Partial Class FRMVEPEVE_F
	Inherits SytaVan.FRM__CHIL
	
	'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata tramite il metodo Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice sorgente.

	#Region "Codice generato da Progettazione Windows Form"
	 
    Private Sub InitializeComponentPart3()


        Me.edTb_conribo.NTSDbField = ""
        Me.edTb_conribo.NTSFormat = "0"
        Me.edTb_conribo.NTSForzaVisZoom = False
        Me.edTb_conribo.NTSOldValue = ""
        Me.edTb_conribo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conribo.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conribo.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conribo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conribo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conribo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conribo.Properties.AutoHeight = False
        Me.edTb_conribo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conribo.Properties.MaxLength = 65536
        Me.edTb_conribo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conribo.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conribo.TabIndex = 1
        Me.edTb_conribo.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conribo.TextInt = 0
        '
        'lbTb_conribo
        '
        Me.lbTb_conribo.AutoSize = True
        Me.lbTb_conribo.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conribo.Location = New System.Drawing.Point(13, 94)
        Me.lbTb_conribo.Name = "lbTb_conribo"
        Me.lbTb_conribo.NTSDbField = ""
        Me.lbTb_conribo.Size = New System.Drawing.Size(169, 13)
        Me.lbTb_conribo.TabIndex = 104
        Me.lbTb_conribo.Text = "Conto contropartita Ricavi da bolli"
        Me.lbTb_conribo.Tooltip = ""
        Me.lbTb_conribo.UseMnemonic = False
        '
        'lbXx_conomag
        '
        Me.lbXx_conomag.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conomag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conomag.Location = New System.Drawing.Point(330, 69)
        Me.lbXx_conomag.Name = "lbXx_conomag"
        Me.lbXx_conomag.NTSDbField = ""
        Me.lbXx_conomag.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_conomag.TabIndex = 102
        Me.lbXx_conomag.Tooltip = ""
        Me.lbXx_conomag.UseMnemonic = False
        '
        'edTb_conomag
        '
        Me.edTb_conomag.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conomag.Location = New System.Drawing.Point(236, 69)
        Me.edTb_conomag.Name = "edTb_conomag"
        Me.edTb_conomag.NTSDbField = ""
        Me.edTb_conomag.NTSFormat = "0"
        Me.edTb_conomag.NTSForzaVisZoom = False
        Me.edTb_conomag.NTSOldValue = ""
        Me.edTb_conomag.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conomag.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conomag.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conomag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conomag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conomag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conomag.Properties.AutoHeight = False
        Me.edTb_conomag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conomag.Properties.MaxLength = 65536
        Me.edTb_conomag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conomag.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conomag.TabIndex = 14
        Me.edTb_conomag.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conomag.TextInt = 0
        '
        'lbTb_conomag
        '
        Me.lbTb_conomag.AutoSize = True
        Me.lbTb_conomag.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conomag.Location = New System.Drawing.Point(14, 72)
        Me.lbTb_conomag.Name = "lbTb_conomag"
        Me.lbTb_conomag.NTSDbField = ""
        Me.lbTb_conomag.Size = New System.Drawing.Size(178, 13)
        Me.lbTb_conomag.TabIndex = 101
        Me.lbTb_conomag.Text = "Conto contropartita Omaggi (costo)"
        Me.lbTb_conomag.Tooltip = ""
        Me.lbTb_conomag.UseMnemonic = False
        '
        'lbXx_conabpa
        '
        Me.lbXx_conabpa.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conabpa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conabpa.Location = New System.Drawing.Point(330, 47)
        Me.lbXx_conabpa.Name = "lbXx_conabpa"
        Me.lbXx_conabpa.NTSDbField = ""
        Me.lbXx_conabpa.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_conabpa.TabIndex = 99
        Me.lbXx_conabpa.Tooltip = ""
        Me.lbXx_conabpa.UseMnemonic = False
        '
        'edTb_conabpa
        '
        Me.edTb_conabpa.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conabpa.Location = New System.Drawing.Point(236, 47)
        Me.edTb_conabpa.Name = "edTb_conabpa"
        Me.edTb_conabpa.NTSDbField = ""
        Me.edTb_conabpa.NTSFormat = "0"
        Me.edTb_conabpa.NTSForzaVisZoom = False
        Me.edTb_conabpa.NTSOldValue = ""
        Me.edTb_conabpa.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conabpa.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conabpa.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conabpa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conabpa.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conabpa.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conabpa.Properties.AutoHeight = False
        Me.edTb_conabpa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conabpa.Properties.MaxLength = 65536
        Me.edTb_conabpa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conabpa.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conabpa.TabIndex = 13
        Me.edTb_conabpa.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conabpa.TextInt = 0
        '
        'lbTb_conabpa
        '
        Me.lbTb_conabpa.AutoSize = True
        Me.lbTb_conabpa.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conabpa.Location = New System.Drawing.Point(13, 50)
        Me.lbTb_conabpa.Name = "lbTb_conabpa"
        Me.lbTb_conabpa.NTSDbField = ""
        Me.lbTb_conabpa.Size = New System.Drawing.Size(179, 13)
        Me.lbTb_conabpa.TabIndex = 98
        Me.lbTb_conabpa.Text = "Conto contropartita Abbuoni passivi"
        Me.lbTb_conabpa.Tooltip = ""
        Me.lbTb_conabpa.UseMnemonic = False
        '
        'lbXx_conabat
        '
        Me.lbXx_conabat.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conabat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conabat.Location = New System.Drawing.Point(330, 25)
        Me.lbXx_conabat.Name = "lbXx_conabat"
        Me.lbXx_conabat.NTSDbField = ""
        Me.lbXx_conabat.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_conabat.TabIndex = 96
        Me.lbXx_conabat.Tooltip = ""
        Me.lbXx_conabat.UseMnemonic = False
        '
        'edTb_conabat
        '
        Me.edTb_conabat.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conabat.Location = New System.Drawing.Point(236, 25)
        Me.edTb_conabat.Name = "edTb_conabat"
        Me.edTb_conabat.NTSDbField = ""
        Me.edTb_conabat.NTSFormat = "0"
        Me.edTb_conabat.NTSForzaVisZoom = False
        Me.edTb_conabat.NTSOldValue = ""
        Me.edTb_conabat.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conabat.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conabat.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conabat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conabat.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conabat.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conabat.Properties.AutoHeight = False
        Me.edTb_conabat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conabat.Properties.MaxLength = 65536
        Me.edTb_conabat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conabat.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conabat.TabIndex = 12
        Me.edTb_conabat.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conabat.TextInt = 0
        '
        'lbTb_conabat
        '
        Me.lbTb_conabat.AutoSize = True
        Me.lbTb_conabat.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conabat.Location = New System.Drawing.Point(14, 28)
        Me.lbTb_conabat.Name = "lbTb_conabat"
        Me.lbTb_conabat.NTSDbField = ""
        Me.lbTb_conabat.Size = New System.Drawing.Size(171, 13)
        Me.lbTb_conabat.TabIndex = 95
        Me.lbTb_conabat.Text = "Conto contropartita Abbuoni attivi"
        Me.lbTb_conabat.Tooltip = ""
        Me.lbTb_conabat.UseMnemonic = False
        '
        'lbXx_concas
        '
        Me.lbXx_concas.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_concas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_concas.Location = New System.Drawing.Point(330, 3)
        Me.lbXx_concas.Name = "lbXx_concas"
        Me.lbXx_concas.NTSDbField = ""
        Me.lbXx_concas.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_concas.TabIndex = 93
        Me.lbXx_concas.Tooltip = ""
        Me.lbXx_concas.UseMnemonic = False
        '
        'edTb_concas
        '
        Me.edTb_concas.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_concas.Location = New System.Drawing.Point(236, 3)
        Me.edTb_concas.Name = "edTb_concas"
        Me.edTb_concas.NTSDbField = ""
        Me.edTb_concas.NTSFormat = "0"
        Me.edTb_concas.NTSForzaVisZoom = False
        Me.edTb_concas.NTSOldValue = ""
        Me.edTb_concas.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_concas.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_concas.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_concas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_concas.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_concas.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_concas.Properties.AutoHeight = False
        Me.edTb_concas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_concas.Properties.MaxLength = 65536
        Me.edTb_concas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_concas.Size = New System.Drawing.Size(88, 20)
        Me.edTb_concas.TabIndex = 11
        Me.edTb_concas.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_concas.TextInt = 0
        '
        'lbTb_concas
        '
        Me.lbTb_concas.AutoSize = True
        Me.lbTb_concas.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_concas.Location = New System.Drawing.Point(13, 6)
        Me.lbTb_concas.Name = "lbTb_concas"
        Me.lbTb_concas.NTSDbField = ""
        Me.lbTb_concas.Size = New System.Drawing.Size(134, 13)
        Me.lbTb_concas.TabIndex = 92
        Me.lbTb_concas.Text = "Conto contropartita Cassa"
        Me.lbTb_concas.Tooltip = ""
        Me.lbTb_concas.UseMnemonic = False
        '
        'NtsTabPage3
        '
        Me.NtsTabPage3.AllowDrop = True
        Me.NtsTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.NtsTabPage3.Appearance.Header.Options.UseFont = True
        Me.NtsTabPage3.Controls.Add(Me.pnPeve3)
        Me.NtsTabPage3.Enable = True
        Me.NtsTabPage3.Name = "NtsTabPage3"
        Me.NtsTabPage3.Size = New System.Drawing.Size(715, 279)
        Me.NtsTabPage3.Text = "Pagina &3"
        '
        'pnPeve3
        '
        Me.pnPeve3.AllowDrop = True
        Me.pnPeve3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPeve3.Appearance.Options.UseBackColor = True
        Me.pnPeve3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPeve3.Controls.Add(Me.edXx_vlistin)
        Me.pnPeve3.Controls.Add(Me.fraFrame1)
        Me.pnPeve3.Controls.Add(Me.lbTb_vacurad)
        Me.pnPeve3.Controls.Add(Me.cbTb_vacurad)
        Me.pnPeve3.Controls.Add(Me.lbXx_vcautra)
        Me.pnPeve3.Controls.Add(Me.edTb_vcautra)
        Me.pnPeve3.Controls.Add(Me.lbTb_vcautra)
        Me.pnPeve3.Controls.Add(Me.edTb_vlistin)
        Me.pnPeve3.Controls.Add(Me.lbTb_vlistin)
        Me.pnPeve3.Controls.Add(Me.lbXx_vcaumag)
        Me.pnPeve3.Controls.Add(Me.edTb_vcaumag)
        Me.pnPeve3.Controls.Add(Me.lbTb_vcaumag)
        Me.pnPeve3.Controls.Add(Me.lbXx_vmagazz)
        Me.pnPeve3.Controls.Add(Me.edTb_vmagazz)
        Me.pnPeve3.Controls.Add(Me.lbTb_vmagazz)
        Me.pnPeve3.Controls.Add(Me.lbXx_vcontro)
        Me.pnPeve3.Controls.Add(Me.edTb_vcontro)
        Me.pnPeve3.Controls.Add(Me.lbTb_vcontro)
        Me.pnPeve3.Controls.Add(Me.lbXx_vtipobf)
        Me.pnPeve3.Controls.Add(Me.edTb_vtipobf)
        Me.pnPeve3.Controls.Add(Me.lbTb_vtipobf)
        Me.pnPeve3.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPeve3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPeve3.Location = New System.Drawing.Point(0, 0)
        Me.pnPeve3.Name = "pnPeve3"
        Me.pnPeve3.NTSActiveTrasparency = True
        Me.pnPeve3.Size = New System.Drawing.Size(715, 279)
        Me.pnPeve3.TabIndex = 0
        Me.pnPeve3.Text = "NtsPanel1"
        '
        'fraFrame1
        '
        Me.fraFrame1.AllowDrop = True
        Me.fraFrame1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fraFrame1.Appearance.Options.UseBackColor = True
        Me.fraFrame1.Controls.Add(Me.ckTb_vdatora)
        Me.fraFrame1.Controls.Add(Me.ckTb_vscorpo)
        Me.fraFrame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraFrame1.Location = New System.Drawing.Point(416, 138)
        Me.fraFrame1.Name = "fraFrame1"
        Me.fraFrame1.ShowCaption = False
        Me.fraFrame1.Size = New System.Drawing.Size(281, 44)
        Me.fraFrame1.TabIndex = 129
        '
        'ckTb_vdatora
        '
        Me.ckTb_vdatora.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_vdatora.Location = New System.Drawing.Point(20, 21)
        Me.ckTb_vdatora.Name = "ckTb_vdatora"
        Me.ckTb_vdatora.NTSCheckValue = "S"
        Me.ckTb_vdatora.NTSUnCheckValue = "N"
        Me.ckTb_vdatora.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_vdatora.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_vdatora.Properties.AutoHeight = False
        Me.ckTb_vdatora.Properties.Caption = "Proposta data/ora inizio trasporto"
        Me.ckTb_vdatora.Size = New System.Drawing.Size(191, 19)
        Me.ckTb_vdatora.TabIndex = 29
        '
        'ckTb_vscorpo
        '
        Me.ckTb_vscorpo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_vscorpo.Location = New System.Drawing.Point(20, 5)
        Me.ckTb_vscorpo.Name = "ckTb_vscorpo"
        Me.ckTb_vscorpo.NTSCheckValue = "S"
        Me.ckTb_vscorpo.NTSUnCheckValue = "N"
        Me.ckTb_vscorpo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_vscorpo.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_vscorpo.Properties.AutoHeight = False
        Me.ckTb_vscorpo.Properties.Caption = "Scorporo in testata bolla"
        Me.ckTb_vscorpo.Size = New System.Drawing.Size(156, 19)
        Me.ckTb_vscorpo.TabIndex = 28
        '
        'lbTb_vacurad
        '
        Me.lbTb_vacurad.AutoSize = True
        Me.lbTb_vacurad.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vacurad.Location = New System.Drawing.Point(13, 138)
        Me.lbTb_vacurad.Name = "lbTb_vacurad"
        Me.lbTb_vacurad.NTSDbField = ""
        Me.lbTb_vacurad.Size = New System.Drawing.Size(166, 13)
        Me.lbTb_vacurad.TabIndex = 109
        Me.lbTb_vacurad.Text = "Trasporto a cura del (piede bolla)"
        Me.lbTb_vacurad.Tooltip = ""
        Me.lbTb_vacurad.UseMnemonic = False
        '
        'cbTb_vacurad
        '
        Me.cbTb_vacurad.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTb_vacurad.DataSource = Nothing
        Me.cbTb_vacurad.DisplayMember = ""
        Me.cbTb_vacurad.Location = New System.Drawing.Point(236, 135)
        Me.cbTb_vacurad.Name = "cbTb_vacurad"
        Me.cbTb_vacurad.NTSDbField = ""
        Me.cbTb_vacurad.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbTb_vacurad.Properties.Appearance.Options.UseBackColor = True
        Me.cbTb_vacurad.Properties.AutoHeight = False
        Me.cbTb_vacurad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTb_vacurad.Properties.DropDownRows = 30
        Me.cbTb_vacurad.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTb_vacurad.SelectedValue = ""
        Me.cbTb_vacurad.Size = New System.Drawing.Size(164, 20)
        Me.cbTb_vacurad.TabIndex = 27
        Me.cbTb_vacurad.ValueMember = ""
        '
        'lbXx_vcautra
        '
        Me.lbXx_vcautra.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_vcautra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_vcautra.Location = New System.Drawing.Point(311, 113)
        Me.lbXx_vcautra.Name = "lbXx_vcautra"
        Me.lbXx_vcautra.NTSDbField = ""
        Me.lbXx_vcautra.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_vcautra.TabIndex = 107
        Me.lbXx_vcautra.Tooltip = ""
        Me.lbXx_vcautra.UseMnemonic = False
        '
        'edTb_vcautra
        '
        Me.edTb_vcautra.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_vcautra.Location = New System.Drawing.Point(236, 113)
        Me.edTb_vcautra.Name = "edTb_vcautra"
        Me.edTb_vcautra.NTSDbField = ""
        Me.edTb_vcautra.NTSFormat = "0"
        Me.edTb_vcautra.NTSForzaVisZoom = False
        Me.edTb_vcautra.NTSOldValue = ""
        Me.edTb_vcautra.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_vcautra.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_vcautra.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_vcautra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_vcautra.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_vcautra.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_vcautra.Properties.AutoHeight = False
        Me.edTb_vcautra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_vcautra.Properties.MaxLength = 65536
        Me.edTb_vcautra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vcautra.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vcautra.TabIndex = 26
        Me.edTb_vcautra.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_vcautra.TextInt = 0
        '
        'lbTb_vcautra
        '
        Me.lbTb_vcautra.AutoSize = True
        Me.lbTb_vcautra.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vcautra.Location = New System.Drawing.Point(13, 116)
        Me.lbTb_vcautra.Name = "lbTb_vcautra"
        Me.lbTb_vcautra.NTSDbField = ""
        Me.lbTb_vcautra.Size = New System.Drawing.Size(180, 13)
        Me.lbTb_vcautra.TabIndex = 106
        Me.lbTb_vcautra.Text = "Codice causale trasporto piede bolla"
        Me.lbTb_vcautra.Tooltip = ""
        Me.lbTb_vcautra.UseMnemonic = False
        '
        'edTb_vlistin
        '
        Me.edTb_vlistin.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_vlistin.Location = New System.Drawing.Point(236, 91)
        Me.edTb_vlistin.Name = "edTb_vlistin"
        Me.edTb_vlistin.NTSDbField = ""
        Me.edTb_vlistin.NTSFormat = "0"
        Me.edTb_vlistin.NTSForzaVisZoom = False
        Me.edTb_vlistin.NTSOldValue = ""
        Me.edTb_vlistin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_vlistin.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_vlistin.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_vlistin.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_vlistin.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_vlistin.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_vlistin.Properties.AutoHeight = False
        Me.edTb_vlistin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_vlistin.Properties.MaxLength = 65536
        Me.edTb_vlistin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vlistin.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vlistin.TabIndex = 25
        Me.edTb_vlistin.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_vlistin.TextInt = 0
        '
        'lbTb_vlistin
        '
        Me.lbTb_vlistin.AutoSize = True
        Me.lbTb_vlistin.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vlistin.Location = New System.Drawing.Point(13, 94)
        Me.lbTb_vlistin.Name = "lbTb_vlistin"
        Me.lbTb_vlistin.NTSDbField = ""
        Me.lbTb_vlistin.Size = New System.Drawing.Size(100, 13)
        Me.lbTb_vlistin.TabIndex = 104
        Me.lbTb_vlistin.Text = "Listino testata bolla"
        Me.lbTb_vlistin.Tooltip = ""
        Me.lbTb_vlistin.UseMnemonic = False
        '
        'lbXx_vcaumag
        '
        Me.lbXx_vcaumag.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_vcaumag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_vcaumag.Location = New System.Drawing.Point(311, 69)
        Me.lbXx_vcaumag.Name = "lbXx_vcaumag"
        Me.lbXx_vcaumag.NTSDbField = ""
        Me.lbXx_vcaumag.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_vcaumag.TabIndex = 102
        Me.lbXx_vcaumag.Tooltip = ""
        Me.lbXx_vcaumag.UseMnemonic = False
        '
        'edTb_vcaumag
        '
        Me.edTb_vcaumag.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_vcaumag.Location = New System.Drawing.Point(236, 69)
        Me.edTb_vcaumag.Name = "edTb_vcaumag"
        Me.edTb_vcaumag.NTSDbField = ""
        Me.edTb_vcaumag.NTSFormat = "0"
        Me.edTb_vcaumag.NTSForzaVisZoom = False
        Me.edTb_vcaumag.NTSOldValue = ""
        Me.edTb_vcaumag.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_vcaumag.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_vcaumag.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_vcaumag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_vcaumag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_vcaumag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_vcaumag.Properties.AutoHeight = False
        Me.edTb_vcaumag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_vcaumag.Properties.MaxLength = 65536
        Me.edTb_vcaumag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vcaumag.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vcaumag.TabIndex = 24
        Me.edTb_vcaumag.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_vcaumag.TextInt = 0
        '
        'lbTb_vcaumag
        '
        Me.lbTb_vcaumag.AutoSize = True
        Me.lbTb_vcaumag.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vcaumag.Location = New System.Drawing.Point(13, 72)
        Me.lbTb_vcaumag.Name = "lbTb_vcaumag"
        Me.lbTb_vcaumag.NTSDbField = ""
        Me.lbTb_vcaumag.Size = New System.Drawing.Size(194, 13)
        Me.lbTb_vcaumag.TabIndex = 101
        Me.lbTb_vcaumag.Text = "Codice causale magazzino testata bolla"
        Me.lbTb_vcaumag.Tooltip = ""
        Me.lbTb_vcaumag.UseMnemonic = False
        '
        'lbXx_vmagazz
        '
        Me.lbXx_vmagazz.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_vmagazz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_vmagazz.Location = New System.Drawing.Point(311, 47)
        Me.lbXx_vmagazz.Name = "lbXx_vmagazz"
        Me.lbXx_vmagazz.NTSDbField = ""
        Me.lbXx_vmagazz.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_vmagazz.TabIndex = 99
        Me.lbXx_vmagazz.Tooltip = ""
        Me.lbXx_vmagazz.UseMnemonic = False
        '
        'edTb_vmagazz
        '
        Me.edTb_vmagazz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_vmagazz.Location = New System.Drawing.Point(236, 47)
        Me.edTb_vmagazz.Name = "edTb_vmagazz"
        Me.edTb_vmagazz.NTSDbField = ""
        Me.edTb_vmagazz.NTSFormat = "0"
        Me.edTb_vmagazz.NTSForzaVisZoom = False
        Me.edTb_vmagazz.NTSOldValue = ""
        Me.edTb_vmagazz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_vmagazz.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_vmagazz.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_vmagazz.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_vmagazz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_vmagazz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_vmagazz.Properties.AutoHeight = False
        Me.edTb_vmagazz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_vmagazz.Properties.MaxLength = 65536
        Me.edTb_vmagazz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vmagazz.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vmagazz.TabIndex = 23
        Me.edTb_vmagazz.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_vmagazz.TextInt = 0
        '
        'lbTb_vmagazz
        '
        Me.lbTb_vmagazz.AutoSize = True
        Me.lbTb_vmagazz.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vmagazz.Location = New System.Drawing.Point(13, 50)
        Me.lbTb_vmagazz.Name = "lbTb_vmagazz"
        Me.lbTb_vmagazz.NTSDbField = ""
        Me.lbTb_vmagazz.Size = New System.Drawing.Size(155, 13)
        Me.lbTb_vmagazz.TabIndex = 98
        Me.lbTb_vmagazz.Text = "Codice magazzino testata bolla"
        Me.lbTb_vmagazz.Tooltip = ""
        Me.lbTb_vmagazz.UseMnemonic = False
        '
        'lbXx_vcontro
        '
        Me.lbXx_vcontro.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_vcontro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_vcontro.Location = New System.Drawing.Point(311, 25)
        Me.lbXx_vcontro.Name = "lbXx_vcontro"
        Me.lbXx_vcontro.NTSDbField = ""
        Me.lbXx_vcontro.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_vcontro.TabIndex = 96
        Me.lbXx_vcontro.Tooltip = ""
        Me.lbXx_vcontro.UseMnemonic = False
        '
        'edTb_vcontro
        '
        Me.edTb_vcontro.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_vcontro.Location = New System.Drawing.Point(236, 25)
        Me.edTb_vcontro.Name = "edTb_vcontro"
        Me.edTb_vcontro.NTSDbField = ""
        Me.edTb_vcontro.NTSFormat = "0"
        Me.edTb_vcontro.NTSForzaVisZoom = False
        Me.edTb_vcontro.NTSOldValue = ""
        Me.edTb_vcontro.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_vcontro.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_vcontro.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_vcontro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_vcontro.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_vcontro.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_vcontro.Properties.AutoHeight = False
        Me.edTb_vcontro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_vcontro.Properties.MaxLength = 65536
        Me.edTb_vcontro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vcontro.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vcontro.TabIndex = 22
        Me.edTb_vcontro.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_vcontro.TextInt = 0
        '
        'lbTb_vcontro
        '
        Me.lbTb_vcontro.AutoSize = True
        Me.lbTb_vcontro.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vcontro.Location = New System.Drawing.Point(13, 28)
        Me.lbTb_vcontro.Name = "lbTb_vcontro"
        Me.lbTb_vcontro.NTSDbField = ""
        Me.lbTb_vcontro.Size = New System.Drawing.Size(168, 13)
        Me.lbTb_vcontro.TabIndex = 95
        Me.lbTb_vcontro.Text = "Codice contropartita testata bolla"
        Me.lbTb_vcontro.Tooltip = ""
        Me.lbTb_vcontro.UseMnemonic = False
        '
        'lbXx_vtipobf
        '
        Me.lbXx_vtipobf.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_vtipobf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_vtipobf.Location = New System.Drawing.Point(311, 3)
        Me.lbXx_vtipobf.Name = "lbXx_vtipobf"
        Me.lbXx_vtipobf.NTSDbField = ""
        Me.lbXx_vtipobf.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_vtipobf.TabIndex = 93
        Me.lbXx_vtipobf.Tooltip = ""
        Me.lbXx_vtipobf.UseMnemonic = False
        '
        'edTb_vtipobf
        '
        Me.edTb_vtipobf.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_vtipobf.Location = New System.Drawing.Point(236, 3)
        Me.edTb_vtipobf.Name = "edTb_vtipobf"
        Me.edTb_vtipobf.NTSDbField = ""
        Me.edTb_vtipobf.NTSFormat = "0"
        Me.edTb_vtipobf.NTSForzaVisZoom = False
        Me.edTb_vtipobf.NTSOldValue = ""
        Me.edTb_vtipobf.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_vtipobf.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_vtipobf.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_vtipobf.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_vtipobf.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_vtipobf.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_vtipobf.Properties.AutoHeight = False
        Me.edTb_vtipobf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_vtipobf.Properties.MaxLength = 65536
        Me.edTb_vtipobf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vtipobf.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vtipobf.TabIndex = 21
        Me.edTb_vtipobf.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_vtipobf.TextInt = 0
        '
        'lbTb_vtipobf
        '
        Me.lbTb_vtipobf.AutoSize = True
        Me.lbTb_vtipobf.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vtipobf.Location = New System.Drawing.Point(13, 6)
        Me.lbTb_vtipobf.Name = "lbTb_vtipobf"
        Me.lbTb_vtipobf.NTSDbField = ""
        Me.lbTb_vtipobf.Size = New System.Drawing.Size(216, 13)
        Me.lbTb_vtipobf.TabIndex = 92
        Me.lbTb_vtipobf.Text = "Tipo bolla/fattura generico per testata bolla"
        Me.lbTb_vtipobf.Tooltip = ""
        Me.lbTb_vtipobf.UseMnemonic = False
        '
        'NtsTabPage4
        '
        Me.NtsTabPage4.AllowDrop = True
        Me.NtsTabPage4.Controls.Add(Me.pnPeve4)
        Me.NtsTabPage4.Enable = True
        Me.NtsTabPage4.Name = "NtsTabPage4"
        Me.NtsTabPage4.Size = New System.Drawing.Size(715, 279)
        Me.NtsTabPage4.Text = "Pagina &4"
        '
        'pnPeve4
        '
        Me.pnPeve4.AllowDrop = True
        Me.pnPeve4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPeve4.Appearance.Options.UseBackColor = True
        Me.pnPeve4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        
    End Sub
	#End Region
	
End Class
