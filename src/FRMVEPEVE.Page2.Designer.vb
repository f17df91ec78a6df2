Partial Class FRMVEPEVE
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart2()
        '
        'lbTb_ivainc
        '
        Me.lbTb_ivainc.Location = New System.Drawing.Point(13, 214)
        Me.lbTb_ivainc.Name = "lbTb_ivainc"
        Me.lbTb_ivainc.NTSDbField = ""
        Me.lbTb_ivainc.Size = New System.Drawing.Size(173, 13)
        Me.lbTb_ivainc.TabIndex = 112
        Me.lbTb_ivainc.Text = "Codice Iva spese piede predefinito"
        Me.lbTb_ivainc.Tooltip = ""
        Me.lbTb_ivainc.UseMnemonic = False
        '
        'lbXx_iva15
        '
        Me.lbXx_iva15.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_iva15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_iva15.Location = New System.Drawing.Point(311, 183)
        Me.lbXx_iva15.Name = "lbXx_iva15"
        Me.lbXx_iva15.NTSDbField = ""
        Me.lbXx_iva15.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_iva15.TabIndex = 111
        Me.lbXx_iva15.Tooltip = ""
        Me.lbXx_iva15.UseMnemonic = False
        '
        'edTb_iva15
        '
        Me.edTb_iva15.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_iva15.EditValue = "0"
        Me.edTb_iva15.Location = New System.Drawing.Point(236, 183)
        Me.edTb_iva15.Name = "edTb_iva15"
        Me.edTb_iva15.NTSDbField = ""
        Me.edTb_iva15.NTSFormat = "0"
        Me.edTb_iva15.NTSForzaVisZoom = False
        Me.edTb_iva15.NTSOldValue = ""
        Me.edTb_iva15.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_iva15.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_iva15.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_iva15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_iva15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_iva15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_iva15.Properties.AutoHeight = False
        Me.edTb_iva15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_iva15.Properties.MaxLength = 65536
        Me.edTb_iva15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_iva15.Size = New System.Drawing.Size(69, 20)
        Me.edTb_iva15.TabIndex = 9
        '
        'lbTb_iva15
        '
        Me.lbTb_iva15.AutoSize = True
        Me.lbTb_iva15.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_iva15.Location = New System.Drawing.Point(13, 188)
        Me.lbTb_iva15.Name = "lbTb_iva15"
        Me.lbTb_iva15.NTSDbField = ""
        Me.lbTb_iva15.Size = New System.Drawing.Size(149, 13)
        Me.lbTb_iva15.TabIndex = 109
        Me.lbTb_iva15.Text = "Codice Iva escluso articolo 15"
        Me.lbTb_iva15.Tooltip = ""
        Me.lbTb_iva15.UseMnemonic = False
        '
        'lbXx_caustom
        '
        Me.lbXx_caustom.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caustom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caustom.Location = New System.Drawing.Point(311, 157)
        Me.lbXx_caustom.Name = "lbXx_caustom"
        Me.lbXx_caustom.NTSDbField = ""
        Me.lbXx_caustom.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_caustom.TabIndex = 108
        Me.lbXx_caustom.Tooltip = ""
        Me.lbXx_caustom.UseMnemonic = False
        '
        'edTb_caustom
        '
        Me.edTb_caustom.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caustom.EditValue = "0"
        Me.edTb_caustom.Location = New System.Drawing.Point(236, 157)
        Me.edTb_caustom.Name = "edTb_caustom"
        Me.edTb_caustom.NTSDbField = ""
        Me.edTb_caustom.NTSFormat = "0"
        Me.edTb_caustom.NTSForzaVisZoom = False
        Me.edTb_caustom.NTSOldValue = ""
        Me.edTb_caustom.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caustom.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caustom.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caustom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caustom.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caustom.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caustom.Properties.AutoHeight = False
        Me.edTb_caustom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caustom.Properties.MaxLength = 65536
        Me.edTb_caustom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caustom.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caustom.TabIndex = 8
        '
        'lbTb_caustom
        '
        Me.lbTb_caustom.AutoSize = True
        Me.lbTb_caustom.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caustom.Location = New System.Drawing.Point(13, 162)
        Me.lbTb_caustom.Name = "lbTb_caustom"
        Me.lbTb_caustom.NTSDbField = ""
        Me.lbTb_caustom.Size = New System.Drawing.Size(118, 13)
        Me.lbTb_caustom.TabIndex = 106
        Me.lbTb_caustom.Text = "Causale storno Omaggi"
        Me.lbTb_caustom.Tooltip = ""
        Me.lbTb_caustom.UseMnemonic = False
        '
        'lbXx_caucorr
        '
        Me.lbXx_caucorr.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caucorr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caucorr.Location = New System.Drawing.Point(311, 131)
        Me.lbXx_caucorr.Name = "lbXx_caucorr"
        Me.lbXx_caucorr.NTSDbField = ""
        Me.lbXx_caucorr.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_caucorr.TabIndex = 105
        Me.lbXx_caucorr.Tooltip = ""
        Me.lbXx_caucorr.UseMnemonic = False
        '
        'edTb_caucorr
        '
        Me.edTb_caucorr.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caucorr.EditValue = "0"
        Me.edTb_caucorr.Location = New System.Drawing.Point(236, 131)
        Me.edTb_caucorr.Name = "edTb_caucorr"
        Me.edTb_caucorr.NTSDbField = ""
        Me.edTb_caucorr.NTSFormat = "0"
        Me.edTb_caucorr.NTSForzaVisZoom = False
        Me.edTb_caucorr.NTSOldValue = ""
        Me.edTb_caucorr.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caucorr.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caucorr.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caucorr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caucorr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caucorr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caucorr.Properties.AutoHeight = False
        Me.edTb_caucorr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caucorr.Properties.MaxLength = 65536
        Me.edTb_caucorr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caucorr.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caucorr.TabIndex = 7
        '
        'lbTb_caucorr
        '
        Me.lbTb_caucorr.AutoSize = True
        Me.lbTb_caucorr.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caucorr.Location = New System.Drawing.Point(13, 136)
        Me.lbTb_caucorr.Name = "lbTb_caucorr"
        Me.lbTb_caucorr.NTSDbField = ""
        Me.lbTb_caucorr.Size = New System.Drawing.Size(155, 13)
        Me.lbTb_caucorr.TabIndex = 103
        Me.lbTb_caucorr.Text = "Causale emissione Corrispettivi"
        Me.lbTb_caucorr.Tooltip = ""
        Me.lbTb_caucorr.UseMnemonic = False
        '
        'lbXx_cauinc
        '
        Me.lbXx_cauinc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_cauinc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_cauinc.Location = New System.Drawing.Point(311, 103)
        Me.lbXx_cauinc.Name = "lbXx_cauinc"
        Me.lbXx_cauinc.NTSDbField = ""
        Me.lbXx_cauinc.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_cauinc.TabIndex = 102
        Me.lbXx_cauinc.Tooltip = ""
        Me.lbXx_cauinc.UseMnemonic = False
        '
        'edTb_cauinc
        '
        Me.edTb_cauinc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_cauinc.EditValue = "0"
        Me.edTb_cauinc.Location = New System.Drawing.Point(236, 105)
        Me.edTb_cauinc.Name = "edTb_cauinc"
        Me.edTb_cauinc.NTSDbField = ""
        Me.edTb_cauinc.NTSFormat = "0"
        Me.edTb_cauinc.NTSForzaVisZoom = False
        Me.edTb_cauinc.NTSOldValue = ""
        Me.edTb_cauinc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_cauinc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_cauinc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_cauinc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_cauinc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_cauinc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_cauinc.Properties.AutoHeight = False
        Me.edTb_cauinc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_cauinc.Properties.MaxLength = 65536
        Me.edTb_cauinc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_cauinc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_cauinc.TabIndex = 6
        '
        'lbTb_Cauinc
        '
        Me.lbTb_Cauinc.AutoSize = True
        Me.lbTb_Cauinc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_Cauinc.Location = New System.Drawing.Point(13, 110)
        Me.lbTb_Cauinc.Name = "lbTb_Cauinc"
        Me.lbTb_Cauinc.NTSDbField = ""
        Me.lbTb_Cauinc.Size = New System.Drawing.Size(85, 13)
        Me.lbTb_Cauinc.TabIndex = 100
        Me.lbTb_Cauinc.Text = "Causale Incasso"
        Me.lbTb_Cauinc.Tooltip = ""
        Me.lbTb_Cauinc.UseMnemonic = False
        '
        'lbXx_caunoaf
        '
        Me.lbXx_caunoaf.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caunoaf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caunoaf.Location = New System.Drawing.Point(311, 79)
        Me.lbXx_caunoaf.Name = "lbXx_caunoaf"
        Me.lbXx_caunoaf.NTSDbField = ""
        Me.lbXx_caunoaf.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_caunoaf.TabIndex = 99
        Me.lbXx_caunoaf.Tooltip = ""
        Me.lbXx_caunoaf.UseMnemonic = False
        '
        'edTb_caunoaf
        '
        Me.edTb_caunoaf.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caunoaf.EditValue = "0"
        Me.edTb_caunoaf.Location = New System.Drawing.Point(236, 79)
        Me.edTb_caunoaf.Name = "edTb_caunoaf"
        Me.edTb_caunoaf.NTSDbField = ""
        Me.edTb_caunoaf.NTSFormat = "0"
        Me.edTb_caunoaf.NTSForzaVisZoom = False
        Me.edTb_caunoaf.NTSOldValue = ""
        Me.edTb_caunoaf.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caunoaf.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caunoaf.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caunoaf.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caunoaf.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caunoaf.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caunoaf.Properties.AutoHeight = False
        Me.edTb_caunoaf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caunoaf.Properties.MaxLength = 65536
        Me.edTb_caunoaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caunoaf.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caunoaf.TabIndex = 5
        '
        'lbTb_caunoaf
        '
        Me.lbTb_caunoaf.AutoSize = True
        Me.lbTb_caunoaf.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caunoaf.Location = New System.Drawing.Point(13, 84)
        Me.lbTb_caunoaf.Name = "lbTb_caunoaf"
        Me.lbTb_caunoaf.NTSDbField = ""
        Me.lbTb_caunoaf.Size = New System.Drawing.Size(192, 13)
        Me.lbTb_caunoaf.TabIndex = 97
        Me.lbTb_caunoaf.Text = "Causale Note di Accredito sospensione"
        Me.lbTb_caunoaf.Tooltip = ""
        Me.lbTb_caunoaf.UseMnemonic = False
        '
        'lbXx_caunoac
        '
        Me.lbXx_caunoac.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caunoac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caunoac.Location = New System.Drawing.Point(311, 53)
        Me.lbXx_caunoac.Name = "lbXx_caunoac"
        Me.lbXx_caunoac.NTSDbField = ""
        Me.lbXx_caunoac.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_caunoac.TabIndex = 96
        Me.lbXx_caunoac.Tooltip = ""
        Me.lbXx_caunoac.UseMnemonic = False
        '
        'edTb_caunoac
        '
        Me.edTb_caunoac.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caunoac.EditValue = "0"
        Me.edTb_caunoac.Location = New System.Drawing.Point(236, 53)
        Me.edTb_caunoac.Name = "edTb_caunoac"
        Me.edTb_caunoac.NTSDbField = ""
        Me.edTb_caunoac.NTSFormat = "0"
        Me.edTb_caunoac.NTSForzaVisZoom = False
        Me.edTb_caunoac.NTSOldValue = ""
        Me.edTb_caunoac.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caunoac.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caunoac.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caunoac.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caunoac.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caunoac.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caunoac.Properties.AutoHeight = False
        Me.edTb_caunoac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caunoac.Properties.MaxLength = 65536
        Me.edTb_caunoac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caunoac.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caunoac.TabIndex = 4
        '
        'lbTb_caunoac
        '
        Me.lbTb_caunoac.AutoSize = True
        Me.lbTb_caunoac.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caunoac.Location = New System.Drawing.Point(13, 58)
        Me.lbTb_caunoac.Name = "lbTb_caunoac"
        Me.lbTb_caunoac.NTSDbField = ""
        Me.lbTb_caunoac.Size = New System.Drawing.Size(130, 13)
        Me.lbTb_caunoac.TabIndex = 94
        Me.lbTb_caunoac.Text = "Causale Note di Accredito"
        Me.lbTb_caunoac.Tooltip = ""
        Me.lbTb_caunoac.UseMnemonic = False
        '
        'lbXx_cauemfs
        '
        Me.lbXx_cauemfs.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_cauemfs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_cauemfs.Location = New System.Drawing.Point(311, 27)
        Me.lbXx_cauemfs.Name = "lbXx_cauemfs"
        Me.lbXx_cauemfs.NTSDbField = ""
        Me.lbXx_cauemfs.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_cauemfs.TabIndex = 93
        Me.lbXx_cauemfs.Tooltip = ""
        Me.lbXx_cauemfs.UseMnemonic = False
        '
        'edTb_cauemfs
        '
        Me.edTb_cauemfs.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_cauemfs.EditValue = "0"
        Me.edTb_cauemfs.Location = New System.Drawing.Point(236, 27)
        Me.edTb_cauemfs.Name = "edTb_cauemfs"
        Me.edTb_cauemfs.NTSDbField = ""
        Me.edTb_cauemfs.NTSFormat = "0"
        Me.edTb_cauemfs.NTSForzaVisZoom = False
        Me.edTb_cauemfs.NTSOldValue = ""
        Me.edTb_cauemfs.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_cauemfs.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_cauemfs.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_cauemfs.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_cauemfs.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_cauemfs.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_cauemfs.Properties.AutoHeight = False
        Me.edTb_cauemfs.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_cauemfs.Properties.MaxLength = 65536
        Me.edTb_cauemfs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_cauemfs.Size = New System.Drawing.Size(69, 20)
        Me.edTb_cauemfs.TabIndex = 3
        '
        'lbTb_cauemfs
        '
        Me.lbTb_cauemfs.AutoSize = True
        Me.lbTb_cauemfs.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_cauemfs.Location = New System.Drawing.Point(13, 32)
        Me.lbTb_cauemfs.Name = "lbTb_cauemfs"
        Me.lbTb_cauemfs.NTSDbField = ""
        Me.lbTb_cauemfs.Size = New System.Drawing.Size(195, 13)
        Me.lbTb_cauemfs.TabIndex = 91
        Me.lbTb_cauemfs.Text = "Causale emissione Fatture sospensione"
        Me.lbTb_cauemfs.Tooltip = ""
        Me.lbTb_cauemfs.UseMnemonic = False
        '
        'lbXx_cauemft
        '
        Me.lbXx_cauemft.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_cauemft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_cauemft.Location = New System.Drawing.Point(311, 3)
        Me.lbXx_cauemft.Name = "lbXx_cauemft"
        Me.lbXx_cauemft.NTSDbField = ""
        Me.lbXx_cauemft.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_cauemft.TabIndex = 90
        Me.lbXx_cauemft.Tooltip = ""
        Me.lbXx_cauemft.UseMnemonic = False
        '
        'edTb_cauemft
        '
        Me.edTb_cauemft.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_cauemft.EditValue = "0"
        Me.edTb_cauemft.Location = New System.Drawing.Point(236, 3)
        Me.edTb_cauemft.Name = "edTb_cauemft"
        Me.edTb_cauemft.NTSDbField = ""
        Me.edTb_cauemft.NTSFormat = "0"
        Me.edTb_cauemft.NTSForzaVisZoom = False
        Me.edTb_cauemft.NTSOldValue = ""
        Me.edTb_cauemft.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_cauemft.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_cauemft.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_cauemft.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_cauemft.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_cauemft.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_cauemft.Properties.AutoHeight = False
        Me.edTb_cauemft.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_cauemft.Properties.MaxLength = 65536
        Me.edTb_cauemft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_cauemft.Size = New System.Drawing.Size(69, 20)
        Me.edTb_cauemft.TabIndex = 2
        '
        'lbTb_cauemft
        '
        Me.lbTb_cauemft.AutoSize = True
        Me.lbTb_cauemft.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_cauemft.Location = New System.Drawing.Point(13, 6)
        Me.lbTb_cauemft.Name = "lbTb_cauemft"
        Me.lbTb_cauemft.NTSDbField = ""
        Me.lbTb_cauemft.Size = New System.Drawing.Size(133, 13)
        Me.lbTb_cauemft.TabIndex = 81
        Me.lbTb_cauemft.Text = "Causale emissione Fatture"
        Me.lbTb_cauemft.Tooltip = ""
        Me.lbTb_cauemft.UseMnemonic = False
        '
        'NtsTabPage2
        '
        Me.NtsTabPage2.AllowDrop = True
        Me.NtsTabPage2.Controls.Add(Me.pnPeve2)
        Me.NtsTabPage2.Enable = True
        Me.NtsTabPage2.Name = "NtsTabPage2"
        Me.NtsTabPage2.Size = New System.Drawing.Size(715, 347)
        Me.NtsTabPage2.Text = "Pagina &2"
        '
        'pnPeve2
        '
        Me.pnPeve2.AllowDrop = True
        Me.pnPeve2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPeve2.Appearance.Options.UseBackColor = True
        Me.pnPeve2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPeve2.Controls.Add(Me.lbXx_contimba)
        Me.pnPeve2.Controls.Add(Me.edTb_contimba)
        Me.pnPeve2.Controls.Add(Me.lbTb_contimba)
        Me.pnPeve2.Controls.Add(Me.lbXx_conclpriv)
        Me.pnPeve2.Controls.Add(Me.edTb_conclpriv)
        Me.pnPeve2.Controls.Add(Me.lbTb_conclpriv)
        Me.pnPeve2.Controls.Add(Me.lbXx_concauz)
        Me.pnPeve2.Controls.Add(Me.edTb_concauz)
        Me.pnPeve2.Controls.Add(Me.lbTb_concauz)
        Me.pnPeve2.Controls.Add(Me.lbXx_conriac)
        Me.pnPeve2.Controls.Add(Me.edTb_conriac)
        Me.pnPeve2.Controls.Add(Me.lbTb_conriac)
        Me.pnPeve2.Controls.Add(Me.lbXx_conriin)
        Me.pnPeve2.Controls.Add(Me.edTb_conriin)
        Me.pnPeve2.Controls.Add(Me.lbTb_conriin)
        Me.pnPeve2.Controls.Add(Me.lbXx_conribo)
        Me.pnPeve2.Controls.Add(Me.edTb_conribo)
        Me.pnPeve2.Controls.Add(Me.lbTb_conribo)
        Me.pnPeve2.Controls.Add(Me.lbXx_conomag)
        Me.pnPeve2.Controls.Add(Me.edTb_conomag)
        Me.pnPeve2.Controls.Add(Me.lbTb_conomag)
        Me.pnPeve2.Controls.Add(Me.lbXx_conabpa)
        Me.pnPeve2.Controls.Add(Me.edTb_conabpa)
        Me.pnPeve2.Controls.Add(Me.lbTb_conabpa)
        Me.pnPeve2.Controls.Add(Me.lbXx_conabat)
        Me.pnPeve2.Controls.Add(Me.edTb_conabat)
        Me.pnPeve2.Controls.Add(Me.lbTb_conabat)
        Me.pnPeve2.Controls.Add(Me.lbXx_concas)
        Me.pnPeve2.Controls.Add(Me.edTb_concas)
        Me.pnPeve2.Controls.Add(Me.lbTb_concas)
        Me.pnPeve2.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPeve2.Location = New System.Drawing.Point(3, 3)
        Me.pnPeve2.Name = "pnPeve2"
        Me.pnPeve2.NTSActiveTrasparency = True
        Me.pnPeve2.Size = New System.Drawing.Size(712, 341)
        Me.pnPeve2.TabIndex = 0
        Me.pnPeve2.Text = "NtsPanel1"
        '
        'lbXx_contimba
        '
        Me.lbXx_contimba.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contimba.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contimba.Location = New System.Drawing.Point(330, 237)
        Me.lbXx_contimba.Name = "lbXx_contimba"
        Me.lbXx_contimba.NTSDbField = ""
        Me.lbXx_contimba.Size = New System.Drawing.Size(380, 20)
        Me.lbXx_contimba.TabIndex = 120
        Me.lbXx_contimba.Tooltip = ""
        Me.lbXx_contimba.UseMnemonic = False
        '
        'edTb_contimba
        '
        Me.edTb_contimba.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contimba.EditValue = "0"
        Me.edTb_contimba.Location = New System.Drawing.Point(236, 237)
        Me.edTb_contimba.Name = "edTb_contimba"
        Me.edTb_contimba.NTSDbField = ""
        Me.edTb_contimba.NTSFormat = "0"
        Me.edTb_contimba.NTSForzaVisZoom = False
        Me.edTb_contimba.NTSOldValue = ""
        Me.edTb_contimba.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contimba.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contimba.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contimba.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contimba.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contimba.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contimba.Properties.AutoHeight = False
        Me.edTb_contimba.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_contimba.Properties.MaxLength = 65536
        Me.edTb_contimba.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contimba.Size = New System.Drawing.Size(88, 20)
        Me.edTb_contimba.TabIndex = 20
        '
        'lbTb_contimba
        '
        Me.lbTb_contimba.AutoSize = True
        Me.lbTb_contimba.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contimba.Location = New System.Drawing.Point(11, 240)
        Me.lbTb_contimba.Name = "lbTb_contimba"
        Me.lbTb_contimba.NTSDbField = ""
        Me.lbTb_contimba.Size = New System.Drawing.Size(164, 13)
        Me.lbTb_contimba.TabIndex = 119
        Me.lbTb_contimba.Text = "Conto contropartita spese imballi"
        Me.lbTb_contimba.Tooltip = ""
        Me.lbTb_contimba.UseMnemonic = False
        '
        'lbXx_conclpriv
        '
        Me.lbXx_conclpriv.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conclpriv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conclpriv.Location = New System.Drawing.Point(330, 211)
        Me.lbXx_conclpriv.Name = "lbXx_conclpriv"
        Me.lbXx_conclpriv.NTSDbField = ""
        Me.lbXx_conclpriv.Size = New System.Drawing.Size(380, 20)
        Me.lbXx_conclpriv.TabIndex = 117
        Me.lbXx_conclpriv.Tooltip = ""
        Me.lbXx_conclpriv.UseMnemonic = False
        '
        'edTb_conclpriv
        '
        Me.edTb_conclpriv.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conclpriv.EditValue = "0"
        Me.edTb_conclpriv.Location = New System.Drawing.Point(236, 211)
        Me.edTb_conclpriv.Name = "edTb_conclpriv"
        Me.edTb_conclpriv.NTSDbField = ""
        Me.edTb_conclpriv.NTSFormat = "0"
        Me.edTb_conclpriv.NTSForzaVisZoom = False
        Me.edTb_conclpriv.NTSOldValue = ""
        Me.edTb_conclpriv.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conclpriv.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conclpriv.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conclpriv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conclpriv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conclpriv.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conclpriv.Properties.AutoHeight = False
        Me.edTb_conclpriv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conclpriv.Properties.MaxLength = 65536
        Me.edTb_conclpriv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conclpriv.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conclpriv.TabIndex = 9
        '
        'lbTb_conclpriv
        '
        Me.lbTb_conclpriv.AutoSize = True
        Me.lbTb_conclpriv.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conclpriv.Location = New System.Drawing.Point(11, 214)
        Me.lbTb_conclpriv.Name = "lbTb_conclpriv"
        Me.lbTb_conclpriv.NTSDbField = ""
        Me.lbTb_conclpriv.Size = New System.Drawing.Size(142, 13)
        Me.lbTb_conclpriv.TabIndex = 116
        Me.lbTb_conclpriv.Text = "Codice conto Cliente privato"
        Me.lbTb_conclpriv.Tooltip = ""
        Me.lbTb_conclpriv.UseMnemonic = False
        '
        'lbXx_concauz
        '
        Me.lbXx_concauz.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_concauz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_concauz.Location = New System.Drawing.Point(330, 185)
        Me.lbXx_concauz.Name = "lbXx_concauz"
        Me.lbXx_concauz.NTSDbField = ""
        Me.lbXx_concauz.Size = New System.Drawing.Size(380, 20)
        Me.lbXx_concauz.TabIndex = 114
        Me.lbXx_concauz.Tooltip = ""
        Me.lbXx_concauz.UseMnemonic = False
        '
        'edTb_concauz
        '
        Me.edTb_concauz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_concauz.EditValue = "0"
        Me.edTb_concauz.Location = New System.Drawing.Point(236, 185)
        Me.edTb_concauz.Name = "edTb_concauz"
        Me.edTb_concauz.NTSDbField = ""
        Me.edTb_concauz.NTSFormat = "0"
        Me.edTb_concauz.NTSForzaVisZoom = False
        Me.edTb_concauz.NTSOldValue = ""
        Me.edTb_concauz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_concauz.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_concauz.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_concauz.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_concauz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_concauz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_concauz.Properties.AutoHeight = False
        Me.edTb_concauz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_concauz.Properties.MaxLength = 65536
        Me.edTb_concauz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_concauz.Size = New System.Drawing.Size(88, 20)
        Me.edTb_concauz.TabIndex = 1
        '
        'lbTb_concauz
        '
        Me.lbTb_concauz.AutoSize = True
        Me.lbTb_concauz.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_concauz.Location = New System.Drawing.Point(11, 188)
        Me.lbTb_concauz.Name = "lbTb_concauz"
        Me.lbTb_concauz.NTSDbField = ""
        Me.lbTb_concauz.Size = New System.Drawing.Size(172, 13)
        Me.lbTb_concauz.TabIndex = 113
        Me.lbTb_concauz.Text = "Conto contropartita Cauzioni vuoti"
        Me.lbTb_concauz.Tooltip = ""
        Me.lbTb_concauz.UseMnemonic = False
        '
        'lbXx_conriac
        '
        Me.lbXx_conriac.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conriac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conriac.Location = New System.Drawing.Point(330, 159)
        Me.lbXx_conriac.Name = "lbXx_conriac"
        Me.lbXx_conriac.NTSDbField = ""
        Me.lbXx_conriac.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_conriac.TabIndex = 111
        Me.lbXx_conriac.Tooltip = ""
        Me.lbXx_conriac.UseMnemonic = False
        '
        'edTb_conriac
        '
        Me.edTb_conriac.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conriac.EditValue = "0"
        Me.edTb_conriac.Location = New System.Drawing.Point(236, 159)
        Me.edTb_conriac.Name = "edTb_conriac"
        Me.edTb_conriac.NTSDbField = ""
        Me.edTb_conriac.NTSFormat = "0"
        Me.edTb_conriac.NTSForzaVisZoom = False
        Me.edTb_conriac.NTSOldValue = ""
        Me.edTb_conriac.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conriac.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conriac.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conriac.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conriac.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conriac.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conriac.Properties.AutoHeight = False
        Me.edTb_conriac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conriac.Properties.MaxLength = 65536
        Me.edTb_conriac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conriac.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conriac.TabIndex = 17
        '
        'lbTb_conriac
        '
        Me.lbTb_conriac.AutoSize = True
        Me.lbTb_conriac.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conriac.Location = New System.Drawing.Point(13, 162)
        Me.lbTb_conriac.Name = "lbTb_conriac"
        Me.lbTb_conriac.NTSDbField = ""
        Me.lbTb_conriac.Size = New System.Drawing.Size(217, 13)
        Me.lbTb_conriac.TabIndex = 110
        Me.lbTb_conriac.Text = "Conto contropartita Ricavi spese accessorie"
        Me.lbTb_conriac.Tooltip = ""
        Me.lbTb_conriac.UseMnemonic = False
        '
        'lbXx_conriin
        '
        Me.lbXx_conriin.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conriin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conriin.Location = New System.Drawing.Point(330, 133)
        Me.lbXx_conriin.Name = "lbXx_conriin"
        Me.lbXx_conriin.NTSDbField = ""
        Me.lbXx_conriin.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_conriin.TabIndex = 108
        Me.lbXx_conriin.Tooltip = ""
        Me.lbXx_conriin.UseMnemonic = False
        '
        'edTb_conriin
        '
        Me.edTb_conriin.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conriin.EditValue = "0"
        Me.edTb_conriin.Location = New System.Drawing.Point(236, 133)
        Me.edTb_conriin.Name = "edTb_conriin"
        Me.edTb_conriin.NTSDbField = ""
        Me.edTb_conriin.NTSFormat = "0"
        Me.edTb_conriin.NTSForzaVisZoom = False
        Me.edTb_conriin.NTSOldValue = ""
        Me.edTb_conriin.Properties.Appearance.BackColor = System.Drawing.Color.White
    End Sub


End Class
