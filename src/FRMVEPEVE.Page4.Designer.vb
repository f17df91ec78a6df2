Imports System.Windows.Forms

Partial Public Class FRMVEPEVE
    Inherits FRM__CHIL

#Region "Codice my"
    Private Sub InitializeComponentPart4()
        Me.lbXx_vmagazz.UseMnemonic = False
        Me.edTb_vmagazz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_vmagazz.EditValue = "0"
        Me.edTb_vmagazz.Location = New System.Drawing.Point(236, 55)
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
        Me.edTb_vmagazz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_vmagazz.Properties.MaxLength = 65536
        Me.edTb_vmagazz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vmagazz.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vmagazz.TabIndex = 23
        '
        'lbTb_vmagazz
        '
        Me.lbTb_vmagazz.AutoSize = True
        Me.lbTb_vmagazz.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vmagazz.Location = New System.Drawing.Point(13, 58)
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
        Me.lbXx_vcontro.Location = New System.Drawing.Point(311, 29)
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
        Me.edTb_vcontro.EditValue = "0"
        Me.edTb_vcontro.Location = New System.Drawing.Point(236, 29)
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
        Me.edTb_vcontro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_vcontro.Properties.MaxLength = 65536
        Me.edTb_vcontro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vcontro.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vcontro.TabIndex = 22
        '
        'lbTb_vcontro
        '
        Me.lbTb_vcontro.AutoSize = True
        Me.lbTb_vcontro.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vcontro.Location = New System.Drawing.Point(13, 32)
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
        Me.edTb_vtipobf.EditValue = "0"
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
        Me.edTb_vtipobf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_vtipobf.Properties.MaxLength = 65536
        Me.edTb_vtipobf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_vtipobf.Size = New System.Drawing.Size(69, 20)
        Me.edTb_vtipobf.TabIndex = 21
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
        Me.NtsTabPage4.Size = New System.Drawing.Size(715, 347)
        Me.NtsTabPage4.Text = "Pagina &4"
        '
        'pnPeve4
        '
        Me.pnPeve4.AllowDrop = True
        Me.pnPeve4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPeve4.Appearance.Options.UseBackColor = True
        Me.pnPeve4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPeve4.Controls.Add(Me.lbXx_caunoacat)
        Me.pnPeve4.Controls.Add(Me.edTb_caunoacat)
        Me.pnPeve4.Controls.Add(Me.lbTb_caunoacat)
        Me.pnPeve4.Controls.Add(Me.lbXx_cauemftat)
        Me.pnPeve4.Controls.Add(Me.edTb_cauemftat)
        Me.pnPeve4.Controls.Add(Me.lbTb_cauemftat)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfriep)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfriep)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfriep)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfnonp)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfnonp)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfnonp)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfparp)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfparp)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfparp)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfincp)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfincp)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfincp)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfriec)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfriec)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfriec)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfnonc)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfnonc)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfnonc)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfparc)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfparc)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfparc)
        Me.pnPeve4.Controls.Add(Me.lbXx_caurfincc)
        Me.pnPeve4.Controls.Add(Me.edTb_caurfincc)
        Me.pnPeve4.Controls.Add(Me.lbTb_caurfincc)
        Me.pnPeve4.Controls.Add(Me.lbXx_conivrfp)
        Me.pnPeve4.Controls.Add(Me.edTb_conivrfp)
        Me.pnPeve4.Controls.Add(Me.lbTb_conivrfp)
        Me.pnPeve4.Controls.Add(Me.lbXx_concrrfp)
        Me.pnPeve4.Controls.Add(Me.edTb_concrrfp)
        Me.pnPeve4.Controls.Add(Me.lbTb_concrrfp)
        Me.pnPeve4.Controls.Add(Me.lbXx_concrrfc)
        Me.pnPeve4.Controls.Add(Me.edTb_concrrfc)
        Me.pnPeve4.Controls.Add(Me.lbTb_concrrfc)
        Me.pnPeve4.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPeve4.Location = New System.Drawing.Point(3, 3)
        Me.pnPeve4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPeve4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPeve4.Name = "pnPeve4"
        Me.pnPeve4.NTSActiveTrasparency = True
        Me.pnPeve4.Size = New System.Drawing.Size(712, 341)
        Me.pnPeve4.TabIndex = 0
        Me.pnPeve4.Text = "NtsPanel1"
        '
        'lbXx_caunoacat
        '
        Me.lbXx_caunoacat.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caunoacat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caunoacat.Location = New System.Drawing.Point(359, 314)
        Me.lbXx_caunoacat.Name = "lbXx_caunoacat"
        Me.lbXx_caunoacat.NTSDbField = ""
        Me.lbXx_caunoacat.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caunoacat.TabIndex = 132
        Me.lbXx_caunoacat.Tooltip = ""
        Me.lbXx_caunoacat.UseMnemonic = False
        '
        'edTb_caunoacat
        '
        Me.edTb_caunoacat.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caunoacat.EditValue = "0"
        Me.edTb_caunoacat.Location = New System.Drawing.Point(284, 314)
        Me.edTb_caunoacat.Name = "edTb_caunoacat"
        Me.edTb_caunoacat.NTSDbField = ""
        Me.edTb_caunoacat.NTSFormat = "0"
        Me.edTb_caunoacat.NTSForzaVisZoom = False
        Me.edTb_caunoacat.NTSOldValue = ""
        Me.edTb_caunoacat.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caunoacat.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caunoacat.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caunoacat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caunoacat.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caunoacat.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caunoacat.Properties.AutoHeight = False
        Me.edTb_caunoacat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caunoacat.Properties.MaxLength = 65536
        Me.edTb_caunoacat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caunoacat.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caunoacat.TabIndex = 44
        '
        'lbTb_caunoacat
        '
        Me.lbTb_caunoacat.AutoSize = True
        Me.lbTb_caunoacat.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caunoacat.Location = New System.Drawing.Point(13, 317)
        Me.lbTb_caunoacat.Name = "lbTb_caunoacat"
        Me.lbTb_caunoacat.NTSDbField = ""
        Me.lbTb_caunoacat.Size = New System.Drawing.Size(267, 13)
        Me.lbTb_caunoacat.TabIndex = 131
        Me.lbTb_caunoacat.Text = "Causale emissione nota di accredito autotrasportatore"
        Me.lbTb_caunoacat.Tooltip = ""
        Me.lbTb_caunoacat.UseMnemonic = False
        '
        'lbXx_cauemftat
        '
        Me.lbXx_cauemftat.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_cauemftat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_cauemftat.Location = New System.Drawing.Point(359, 289)
        Me.lbXx_cauemftat.Name = "lbXx_cauemftat"
        Me.lbXx_cauemftat.NTSDbField = ""
        Me.lbXx_cauemftat.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_cauemftat.TabIndex = 129
        Me.lbXx_cauemftat.Tooltip = ""
        Me.lbXx_cauemftat.UseMnemonic = False
        '
        'edTb_cauemftat
        '
        Me.edTb_cauemftat.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_cauemftat.EditValue = "0"
        Me.edTb_cauemftat.Location = New System.Drawing.Point(284, 289)
        Me.edTb_cauemftat.Name = "edTb_cauemftat"
        Me.edTb_cauemftat.NTSDbField = ""
        Me.edTb_cauemftat.NTSFormat = "0"
        Me.edTb_cauemftat.NTSForzaVisZoom = False
        Me.edTb_cauemftat.NTSOldValue = ""
        Me.edTb_cauemftat.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_cauemftat.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_cauemftat.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_cauemftat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_cauemftat.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_cauemftat.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_cauemftat.Properties.AutoHeight = False
        Me.edTb_cauemftat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_cauemftat.Properties.MaxLength = 65536
        Me.edTb_cauemftat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_cauemftat.Size = New System.Drawing.Size(69, 20)
        Me.edTb_cauemftat.TabIndex = 43
        '
        'lbTb_cauemftat
        '
        Me.lbTb_cauemftat.AutoSize = True
        Me.lbTb_cauemftat.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_cauemftat.Location = New System.Drawing.Point(13, 292)
        Me.lbTb_cauemftat.Name = "lbTb_cauemftat"
        Me.lbTb_cauemftat.NTSDbField = ""
        Me.lbTb_cauemftat.Size = New System.Drawing.Size(221, 13)
        Me.lbTb_cauemftat.TabIndex = 128
        Me.lbTb_cauemftat.Text = "Causale emissione fattura autotrasportatore"
        Me.lbTb_cauemftat.Tooltip = ""
        Me.lbTb_cauemftat.UseMnemonic = False
        '
        'lbXx_caurfriep
        '
        Me.lbXx_caurfriep.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfriep.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfriep.Location = New System.Drawing.Point(359, 263)
        Me.lbXx_caurfriep.Name = "lbXx_caurfriep"
        Me.lbXx_caurfriep.NTSDbField = ""
        Me.lbXx_caurfriep.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfriep.TabIndex = 126
        Me.lbXx_caurfriep.Tooltip = ""
        Me.lbXx_caurfriep.UseMnemonic = False
        '
        'edTb_caurfriep
        '
        Me.edTb_caurfriep.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfriep.EditValue = "0"
        Me.edTb_caurfriep.Location = New System.Drawing.Point(284, 263)
        Me.edTb_caurfriep.Name = "edTb_caurfriep"
        Me.edTb_caurfriep.NTSDbField = ""
        Me.edTb_caurfriep.NTSFormat = "0"
        Me.edTb_caurfriep.NTSForzaVisZoom = False
        Me.edTb_caurfriep.NTSOldValue = ""
        Me.edTb_caurfriep.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfriep.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfriep.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfriep.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfriep.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfriep.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfriep.Properties.AutoHeight = False
        Me.edTb_caurfriep.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfriep.Properties.MaxLength = 65536
        Me.edTb_caurfriep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfriep.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfriep.TabIndex = 42
        '
        'lbTb_caurfriep
        '
        Me.lbTb_caurfriep.AutoSize = True
        Me.lbTb_caurfriep.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfriep.Location = New System.Drawing.Point(13, 266)
        Me.lbTb_caurfriep.Name = "lbTb_caurfriep"
        Me.lbTb_caurfriep.NTSDbField = ""
        Me.lbTb_caurfriep.Size = New System.Drawing.Size(187, 13)
        Me.lbTb_caurfriep.TabIndex = 125
        Me.lbTb_caurfriep.Text = "Causale R.F. riemissione (prestazioni)"
        Me.lbTb_caurfriep.Tooltip = ""
        Me.lbTb_caurfriep.UseMnemonic = False
        '
        'lbXx_caurfnonp
        '
        Me.lbXx_caurfnonp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfnonp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfnonp.Location = New System.Drawing.Point(359, 237)
        Me.lbXx_caurfnonp.Name = "lbXx_caurfnonp"
        Me.lbXx_caurfnonp.NTSDbField = ""
        Me.lbXx_caurfnonp.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfnonp.TabIndex = 123
        Me.lbXx_caurfnonp.Tooltip = ""
        Me.lbXx_caurfnonp.UseMnemonic = False
        '
        'edTb_caurfnonp
        '
        Me.edTb_caurfnonp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfnonp.EditValue = "0"
        Me.edTb_caurfnonp.Location = New System.Drawing.Point(284, 237)
        Me.edTb_caurfnonp.Name = "edTb_caurfnonp"
        Me.edTb_caurfnonp.NTSDbField = ""
        Me.edTb_caurfnonp.NTSFormat = "0"
        Me.edTb_caurfnonp.NTSForzaVisZoom = False
        Me.edTb_caurfnonp.NTSOldValue = ""
        Me.edTb_caurfnonp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfnonp.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfnonp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfnonp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfnonp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfnonp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfnonp.Properties.AutoHeight = False
        Me.edTb_caurfnonp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfnonp.Properties.MaxLength = 65536
        Me.edTb_caurfnonp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfnonp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfnonp.TabIndex = 41
        '
        'lbTb_caurfnonp
        '
        Me.lbTb_caurfnonp.AutoSize = True
        Me.lbTb_caurfnonp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfnonp.Location = New System.Drawing.Point(13, 240)
        Me.lbTb_caurfnonp.Name = "lbTb_caurfnonp"
        Me.lbTb_caurfnonp.NTSDbField = ""
        Me.lbTb_caurfnonp.Size = New System.Drawing.Size(201, 13)
        Me.lbTb_caurfnonp.TabIndex = 122
        Me.lbTb_caurfnonp.Text = "Causale R.F. non incassata (prestazioni)"
        Me.lbTb_caurfnonp.Tooltip = ""
        Me.lbTb_caurfnonp.UseMnemonic = False
        '
        'lbXx_caurfparp
        '
        Me.lbXx_caurfparp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfparp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfparp.Location = New System.Drawing.Point(359, 211)
        Me.lbXx_caurfparp.Name = "lbXx_caurfparp"
        Me.lbXx_caurfparp.NTSDbField = ""
        Me.lbXx_caurfparp.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfparp.TabIndex = 120
        Me.lbXx_caurfparp.Tooltip = ""
        Me.lbXx_caurfparp.UseMnemonic = False
        '
        'edTb_caurfparp
        '
        Me.edTb_caurfparp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfparp.EditValue = "0"
        Me.edTb_caurfparp.Location = New System.Drawing.Point(284, 211)
        Me.edTb_caurfparp.Name = "edTb_caurfparp"
        Me.edTb_caurfparp.NTSDbField = ""
        Me.edTb_caurfparp.NTSFormat = "0"
        Me.edTb_caurfparp.NTSForzaVisZoom = False
        Me.edTb_caurfparp.NTSOldValue = ""
        Me.edTb_caurfparp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfparp.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfparp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfparp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfparp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfparp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfparp.Properties.AutoHeight = False
        Me.edTb_caurfparp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfparp.Properties.MaxLength = 65536
        Me.edTb_caurfparp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfparp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfparp.TabIndex = 40
        '
        'lbTb_caurfparp
        '
        Me.lbTb_caurfparp.AutoSize = True
        Me.lbTb_caurfparp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfparp.Location = New System.Drawing.Point(13, 214)
        Me.lbTb_caurfparp.Name = "lbTb_caurfparp"
        Me.lbTb_caurfparp.NTSDbField = ""
        Me.lbTb_caurfparp.Size = New System.Drawing.Size(244, 13)
        Me.lbTb_caurfparp.TabIndex = 119
        Me.lbTb_caurfparp.Text = "Causale R.F. parzialmente incassata (prestazioni)"
        Me.lbTb_caurfparp.Tooltip = ""
        Me.lbTb_caurfparp.UseMnemonic = False
        '
        'lbXx_caurfincp
        '
        Me.lbXx_caurfincp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfincp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfincp.Location = New System.Drawing.Point(359, 185)
        Me.lbXx_caurfincp.Name = "lbXx_caurfincp"
        Me.lbXx_caurfincp.NTSDbField = ""
        Me.lbXx_caurfincp.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfincp.TabIndex = 117
        Me.lbXx_caurfincp.Tooltip = ""
        Me.lbXx_caurfincp.UseMnemonic = False
        '
        'edTb_caurfincp
        '
        Me.edTb_caurfincp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfincp.EditValue = "0"
        Me.edTb_caurfincp.Location = New System.Drawing.Point(284, 185)
        Me.edTb_caurfincp.Name = "edTb_caurfincp"
        Me.edTb_caurfincp.NTSDbField = ""
        Me.edTb_caurfincp.NTSFormat = "0"
        Me.edTb_caurfincp.NTSForzaVisZoom = False
        Me.edTb_caurfincp.NTSOldValue = ""
        Me.edTb_caurfincp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfincp.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfincp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfincp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfincp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfincp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfincp.Properties.AutoHeight = False
        Me.edTb_caurfincp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfincp.Properties.MaxLength = 65536
        Me.edTb_caurfincp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfincp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfincp.TabIndex = 39
        '
        'lbTb_caurfincp
        '
        Me.lbTb_caurfincp.AutoSize = True
        Me.lbTb_caurfincp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfincp.Location = New System.Drawing.Point(13, 188)
        Me.lbTb_caurfincp.Name = "lbTb_caurfincp"
        Me.lbTb_caurfincp.NTSDbField = ""
        Me.lbTb_caurfincp.Size = New System.Drawing.Size(211, 13)
        Me.lbTb_caurfincp.TabIndex = 116
        Me.lbTb_caurfincp.Text = "Causale R.F. totale incassata (prestazioni)"
        Me.lbTb_caurfincp.Tooltip = ""
        Me.lbTb_caurfincp.UseMnemonic = False
        '
        'lbXx_caurfriec
        '
        Me.lbXx_caurfriec.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfriec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfriec.Location = New System.Drawing.Point(359, 159)
        Me.lbXx_caurfriec.Name = "lbXx_caurfriec"
        Me.lbXx_caurfriec.NTSDbField = ""
        Me.lbXx_caurfriec.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfriec.TabIndex = 114
        Me.lbXx_caurfriec.Tooltip = ""
        Me.lbXx_caurfriec.UseMnemonic = False
        '
        'edTb_caurfriec
        '
        Me.edTb_caurfriec.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfriec.EditValue = "0"
        Me.edTb_caurfriec.Location = New System.Drawing.Point(284, 159)
        Me.edTb_caurfriec.Name = "edTb_caurfriec"
        Me.edTb_caurfriec.NTSDbField = ""
        Me.edTb_caurfriec.NTSFormat = "0"
        Me.edTb_caurfriec.NTSForzaVisZoom = False
        Me.edTb_caurfriec.NTSOldValue = ""
        Me.edTb_caurfriec.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfriec.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfriec.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfriec.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfriec.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfriec.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfriec.Properties.AutoHeight = False
        Me.edTb_caurfriec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfriec.Properties.MaxLength = 65536
        Me.edTb_caurfriec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfriec.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfriec.TabIndex = 38
        '
        'lbTb_caurfriec
        '
        Me.lbTb_caurfriec.AutoSize = True
        Me.lbTb_caurfriec.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfriec.Location = New System.Drawing.Point(13, 162)
        Me.lbTb_caurfriec.Name = "lbTb_caurfriec"
        Me.lbTb_caurfriec.NTSDbField = ""
        Me.lbTb_caurfriec.Size = New System.Drawing.Size(172, 13)
        Me.lbTb_caurfriec.TabIndex = 113
        Me.lbTb_caurfriec.Text = "Causale R.F. riemissione (cessioni)"
        Me.lbTb_caurfriec.Tooltip = ""
        Me.lbTb_caurfriec.UseMnemonic = False
        '
        'lbXx_caurfnonc
        '
        Me.lbXx_caurfnonc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfnonc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfnonc.Location = New System.Drawing.Point(359, 133)
        Me.lbXx_caurfnonc.Name = "lbXx_caurfnonc"
        Me.lbXx_caurfnonc.NTSDbField = ""
        Me.lbXx_caurfnonc.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfnonc.TabIndex = 111
        Me.lbXx_caurfnonc.Tooltip = ""
        Me.lbXx_caurfnonc.UseMnemonic = False
        '
        'edTb_caurfnonc
        '
        Me.edTb_caurfnonc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfnonc.EditValue = "0"
        Me.edTb_caurfnonc.Location = New System.Drawing.Point(284, 133)
        Me.edTb_caurfnonc.Name = "edTb_caurfnonc"
        Me.edTb_caurfnonc.NTSDbField = ""
        Me.edTb_caurfnonc.NTSFormat = "0"
        Me.edTb_caurfnonc.NTSForzaVisZoom = False
        Me.edTb_caurfnonc.NTSOldValue = ""
        Me.edTb_caurfnonc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfnonc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfnonc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfnonc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfnonc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfnonc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfnonc.Properties.AutoHeight = False
        Me.edTb_caurfnonc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfnonc.Properties.MaxLength = 65536
        Me.edTb_caurfnonc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfnonc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfnonc.TabIndex = 37
        '
        'lbTb_caurfnonc
        '
        Me.lbTb_caurfnonc.AutoSize = True
        Me.lbTb_caurfnonc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfnonc.Location = New System.Drawing.Point(13, 136)
        Me.lbTb_caurfnonc.Name = "lbTb_caurfnonc"
        Me.lbTb_caurfnonc.NTSDbField = ""
        Me.lbTb_caurfnonc.Size = New System.Drawing.Size(186, 13)
        Me.lbTb_caurfnonc.TabIndex = 110
        Me.lbTb_caurfnonc.Text = "Causale R.F. non incassata (cessioni)"
        Me.lbTb_caurfnonc.Tooltip = ""
        Me.lbTb_caurfnonc.UseMnemonic = False
        '
        'lbXx_caurfparc
        '
        Me.lbXx_caurfparc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfparc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfparc.Location = New System.Drawing.Point(359, 107)
        Me.lbXx_caurfparc.Name = "lbXx_caurfparc"
        Me.lbXx_caurfparc.NTSDbField = ""
        Me.lbXx_caurfparc.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfparc.TabIndex = 108
        Me.lbXx_caurfparc.Tooltip = ""
        Me.lbXx_caurfparc.UseMnemonic = False
        '
        'edTb_caurfparc
        '
        Me.edTb_caurfparc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfparc.EditValue = "0"
        Me.edTb_caurfparc.Location = New System.Drawing.Point(284, 107)
        Me.edTb_caurfparc.Name = "edTb_caurfparc"
        Me.edTb_caurfparc.NTSDbField = ""
        Me.edTb_caurfparc.NTSFormat = "0"
        Me.edTb_caurfparc.NTSForzaVisZoom = False
        Me.edTb_caurfparc.NTSOldValue = ""
        Me.edTb_caurfparc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfparc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfparc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfparc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfparc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfparc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfparc.Properties.AutoHeight = False
        Me.edTb_caurfparc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfparc.Properties.MaxLength = 65536
        Me.edTb_caurfparc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfparc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfparc.TabIndex = 36
        '
        'lbTb_caurfparc
        '
        Me.lbTb_caurfparc.AutoSize = True
        Me.lbTb_caurfparc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfparc.Location = New System.Drawing.Point(13, 110)
        Me.lbTb_caurfparc.Name = "lbTb_caurfparc"
        Me.lbTb_caurfparc.NTSDbField = ""
        Me.lbTb_caurfparc.Size = New System.Drawing.Size(229, 13)
        Me.lbTb_caurfparc.TabIndex = 107
        Me.lbTb_caurfparc.Text = "Causale R.F. parzialmente incassata (cessioni)"
        Me.lbTb_caurfparc.Tooltip = ""
        Me.lbTb_caurfparc.UseMnemonic = False
        '
        'lbXx_caurfincc
        '
        Me.lbXx_caurfincc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfincc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfincc.Location = New System.Drawing.Point(359, 81)
        Me.lbXx_caurfincc.Name = "lbXx_caurfincc"
        Me.lbXx_caurfincc.NTSDbField = ""
        Me.lbXx_caurfincc.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfincc.TabIndex = 105
        Me.lbXx_caurfincc.Tooltip = ""
        Me.lbXx_caurfincc.UseMnemonic = False
    End Sub
#End Region


End Class
