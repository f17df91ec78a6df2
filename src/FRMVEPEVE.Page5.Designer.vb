Partial Class FRMVEPEVE
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart5()
        '
        'edTb_caurfincc
        '
        Me.edTb_caurfincc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfincc.EditValue = "0"
        Me.edTb_caurfincc.Location = New System.Drawing.Point(284, 81)
        Me.edTb_caurfincc.Name = "edTb_caurfincc"
        Me.edTb_caurfincc.NTSDbField = ""
        Me.edTb_caurfincc.NTSFormat = "0"
        Me.edTb_caurfincc.NTSForzaVisZoom = False
        Me.edTb_caurfincc.NTSOldValue = ""
        Me.edTb_caurfincc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caurfincc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caurfincc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caurfincc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caurfincc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caurfincc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caurfincc.Properties.AutoHeight = False
        Me.edTb_caurfincc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_caurfincc.Properties.MaxLength = 65536
        Me.edTb_caurfincc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfincc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfincc.TabIndex = 35
        '
        'lbTb_caurfincc
        '
        Me.lbTb_caurfincc.AutoSize = True
        Me.lbTb_caurfincc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfincc.Location = New System.Drawing.Point(13, 84)
        Me.lbTb_caurfincc.Name = "lbTb_caurfincc"
        Me.lbTb_caurfincc.NTSDbField = ""
        Me.lbTb_caurfincc.Size = New System.Drawing.Size(196, 13)
        Me.lbTb_caurfincc.TabIndex = 104
        Me.lbTb_caurfincc.Text = "Causale R.F. totale incassata (cessioni)"
        Me.lbTb_caurfincc.Tooltip = ""
        Me.lbTb_caurfincc.UseMnemonic = False
        '
        'lbXx_conivrfp
        '
        Me.lbXx_conivrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conivrfp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conivrfp.Location = New System.Drawing.Point(378, 55)
        Me.lbXx_conivrfp.Name = "lbXx_conivrfp"
        Me.lbXx_conivrfp.NTSDbField = ""
        Me.lbXx_conivrfp.Size = New System.Drawing.Size(321, 20)
        Me.lbXx_conivrfp.TabIndex = 102
        Me.lbXx_conivrfp.Tooltip = ""
        Me.lbXx_conivrfp.UseMnemonic = False
        '
        'edTb_conivrfp
        '
        Me.edTb_conivrfp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conivrfp.EditValue = "0"
        Me.edTb_conivrfp.Location = New System.Drawing.Point(284, 55)
        Me.edTb_conivrfp.Name = "edTb_conivrfp"
        Me.edTb_conivrfp.NTSDbField = ""
        Me.edTb_conivrfp.NTSFormat = "0"
        Me.edTb_conivrfp.NTSForzaVisZoom = False
        Me.edTb_conivrfp.NTSOldValue = ""
        Me.edTb_conivrfp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conivrfp.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conivrfp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conivrfp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conivrfp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conivrfp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conivrfp.Properties.AutoHeight = False
        Me.edTb_conivrfp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_conivrfp.Properties.MaxLength = 65536
        Me.edTb_conivrfp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conivrfp.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conivrfp.TabIndex = 34
        '
        'lbTb_conivrfp
        '
        Me.lbTb_conivrfp.AutoSize = True
        Me.lbTb_conivrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conivrfp.Location = New System.Drawing.Point(13, 58)
        Me.lbTb_conivrfp.Name = "lbTb_conivrfp"
        Me.lbTb_conivrfp.NTSDbField = ""
        Me.lbTb_conivrfp.Size = New System.Drawing.Size(250, 13)
        Me.lbTb_conivrfp.TabIndex = 101
        Me.lbTb_conivrfp.Text = "Sottoconto Iva da R.F. non incassata (prestazioni)"
        Me.lbTb_conivrfp.Tooltip = ""
        Me.lbTb_conivrfp.UseMnemonic = False
        '
        'lbXx_concrrfp
        '
        Me.lbXx_concrrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_concrrfp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_concrrfp.Location = New System.Drawing.Point(378, 29)
        Me.lbXx_concrrfp.Name = "lbXx_concrrfp"
        Me.lbXx_concrrfp.NTSDbField = ""
        Me.lbXx_concrrfp.Size = New System.Drawing.Size(321, 20)
        Me.lbXx_concrrfp.TabIndex = 99
        Me.lbXx_concrrfp.Tooltip = ""
        Me.lbXx_concrrfp.UseMnemonic = False
        '
        'edTb_concrrfp
        '
        Me.edTb_concrrfp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_concrrfp.EditValue = "0"
        Me.edTb_concrrfp.Location = New System.Drawing.Point(284, 29)
        Me.edTb_concrrfp.Name = "edTb_concrrfp"
        Me.edTb_concrrfp.NTSDbField = ""
        Me.edTb_concrrfp.NTSFormat = "0"
        Me.edTb_concrrfp.NTSForzaVisZoom = False
        Me.edTb_concrrfp.NTSOldValue = ""
        Me.edTb_concrrfp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_concrrfp.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_concrrfp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_concrrfp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_concrrfp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_concrrfp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_concrrfp.Properties.AutoHeight = False
        Me.edTb_concrrfp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_concrrfp.Properties.MaxLength = 65536
        Me.edTb_concrrfp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_concrrfp.Size = New System.Drawing.Size(88, 20)
        Me.edTb_concrrfp.TabIndex = 33
        '
        'lbTb_concrrfp
        '
        Me.lbTb_concrrfp.AutoSize = True
        Me.lbTb_concrrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_concrrfp.Location = New System.Drawing.Point(13, 32)
        Me.lbTb_concrrfp.Name = "lbTb_concrrfp"
        Me.lbTb_concrrfp.NTSDbField = ""
        Me.lbTb_concrrfp.Size = New System.Drawing.Size(263, 13)
        Me.lbTb_concrrfp.TabIndex = 98
        Me.lbTb_concrrfp.Text = "Sottoconto crediti da R.F. non incassata (prestazioni)"
        Me.lbTb_concrrfp.Tooltip = ""
        Me.lbTb_concrrfp.UseMnemonic = False
        '
        'lbXx_concrrfc
        '
        Me.lbXx_concrrfc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_concrrfc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_concrrfc.Location = New System.Drawing.Point(378, 3)
        Me.lbXx_concrrfc.Name = "lbXx_concrrfc"
        Me.lbXx_concrrfc.NTSDbField = ""
        Me.lbXx_concrrfc.Size = New System.Drawing.Size(321, 20)
        Me.lbXx_concrrfc.TabIndex = 96
        Me.lbXx_concrrfc.Tooltip = ""
        Me.lbXx_concrrfc.UseMnemonic = False
        '
        'edTb_concrrfc
        '
        Me.edTb_concrrfc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_concrrfc.EditValue = "0"
        Me.edTb_concrrfc.Location = New System.Drawing.Point(284, 3)
        Me.edTb_concrrfc.Name = "edTb_concrrfc"
        Me.edTb_concrrfc.NTSDbField = ""
        Me.edTb_concrrfc.NTSFormat = "0"
        Me.edTb_concrrfc.NTSForzaVisZoom = False
        Me.edTb_concrrfc.NTSOldValue = ""
        Me.edTb_concrrfc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_concrrfc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_concrrfc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_concrrfc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_concrrfc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_concrrfc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_concrrfc.Properties.AutoHeight = False
        Me.edTb_concrrfc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_concrrfc.Properties.MaxLength = 65536
        Me.edTb_concrrfc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_concrrfc.Size = New System.Drawing.Size(88, 20)
        Me.edTb_concrrfc.TabIndex = 32
        '
        'lbTb_concrrfc
        '
        Me.lbTb_concrrfc.AutoSize = True
        Me.lbTb_concrrfc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_concrrfc.Location = New System.Drawing.Point(13, 6)
        Me.lbTb_concrrfc.Name = "lbTb_concrrfc"
        Me.lbTb_concrrfc.NTSDbField = ""
        Me.lbTb_concrrfc.Size = New System.Drawing.Size(248, 13)
        Me.lbTb_concrrfc.TabIndex = 95
        Me.lbTb_concrrfc.Text = "Sottoconto crediti da R.F. non incassata (cessioni)"
        Me.lbTb_concrrfc.Tooltip = ""
        Me.lbTb_concrrfc.UseMnemonic = False
        '
        'NtsTabPage5
        '
        Me.NtsTabPage5.AllowDrop = True
        Me.NtsTabPage5.Controls.Add(Me.pnPeve5)
        Me.NtsTabPage5.Enable = True
        Me.NtsTabPage5.Name = "NtsTabPage5"
        Me.NtsTabPage5.Size = New System.Drawing.Size(715, 347)
        Me.NtsTabPage5.Text = "Pagina &5"
        '
        'pnPeve5
        '
        Me.pnPeve5.AllowDrop = True
        Me.pnPeve5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPeve5.Appearance.Options.UseBackColor = True
        Me.pnPeve5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPeve5.Controls.Add(Me.lbXx_contrimba)
        Me.pnPeve5.Controls.Add(Me.edTb_contrimba)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrimba)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrcauz)
        Me.pnPeve5.Controls.Add(Me.edTb_contrcauz)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrcauz)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrivrfp)
        Me.pnPeve5.Controls.Add(Me.edTb_contrivrfp)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrivrfp)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrcrrfp)
        Me.pnPeve5.Controls.Add(Me.edTb_contrcrrfp)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrcrrfp)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrcrrfc)
        Me.pnPeve5.Controls.Add(Me.edTb_contrcrrfc)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrcrrfc)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrriac)
        Me.pnPeve5.Controls.Add(Me.edTb_contrriac)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrriac)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrriin)
        Me.pnPeve5.Controls.Add(Me.edTb_contrriin)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrriin)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrribo)
        Me.pnPeve5.Controls.Add(Me.edTb_contrribo)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrribo)
        Me.pnPeve5.Controls.Add(Me.lbXx_contromag)
        Me.pnPeve5.Controls.Add(Me.edTb_contromag)
        Me.pnPeve5.Controls.Add(Me.lbTb_contromag)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrabpa)
        Me.pnPeve5.Controls.Add(Me.edTb_contrabpa)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrabpa)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrabat)
        Me.pnPeve5.Controls.Add(Me.edTb_contrabat)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrabat)
        Me.pnPeve5.Controls.Add(Me.lbXx_contrcas)
        Me.pnPeve5.Controls.Add(Me.edTb_contrcas)
        Me.pnPeve5.Controls.Add(Me.lbTb_contrcas)
        Me.pnPeve5.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPeve5.Location = New System.Drawing.Point(3, 3)
        Me.pnPeve5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPeve5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPeve5.Name = "pnPeve5"
        Me.pnPeve5.NTSActiveTrasparency = True
        Me.pnPeve5.Size = New System.Drawing.Size(712, 341)
        Me.pnPeve5.TabIndex = 0
        Me.pnPeve5.Text = "NtsPanel1"
        '
        'lbXx_contrimba
        '
        Me.lbXx_contrimba.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrimba.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrimba.Location = New System.Drawing.Point(359, 290)
        Me.lbXx_contrimba.Name = "lbXx_contrimba"
        Me.lbXx_contrimba.NTSDbField = ""
        Me.lbXx_contrimba.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrimba.TabIndex = 132
        Me.lbXx_contrimba.Tooltip = ""
        Me.lbXx_contrimba.UseMnemonic = False
        '
        'edTb_contrimba
        '
        Me.edTb_contrimba.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrimba.EditValue = "0"
        Me.edTb_contrimba.Location = New System.Drawing.Point(284, 290)
        Me.edTb_contrimba.Name = "edTb_contrimba"
        Me.edTb_contrimba.NTSDbField = ""
        Me.edTb_contrimba.NTSFormat = "0"
        Me.edTb_contrimba.NTSForzaVisZoom = False
        Me.edTb_contrimba.NTSOldValue = ""
        Me.edTb_contrimba.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrimba.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrimba.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrimba.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrimba.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrimba.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrimba.Properties.AutoHeight = False
        Me.edTb_contrimba.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrimba.Properties.MaxLength = 65536
        Me.edTb_contrimba.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrimba.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrimba.TabIndex = 56
        '
        'lbTb_contrimba
        '
        Me.lbTb_contrimba.AutoSize = True
        Me.lbTb_contrimba.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrimba.Location = New System.Drawing.Point(13, 293)
        Me.lbTb_contrimba.Name = "lbTb_contrimba"
        Me.lbTb_contrimba.NTSDbField = ""
        Me.lbTb_contrimba.Size = New System.Drawing.Size(167, 13)
        Me.lbTb_contrimba.TabIndex = 131
        Me.lbTb_contrimba.Text = "Codice contropartita spese imballi"
        Me.lbTb_contrimba.Tooltip = ""
        Me.lbTb_contrimba.UseMnemonic = False
        '
        'lbXx_contrcauz
        '
        Me.lbXx_contrcauz.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrcauz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrcauz.Location = New System.Drawing.Point(359, 264)
        Me.lbXx_contrcauz.Name = "lbXx_contrcauz"
        Me.lbXx_contrcauz.NTSDbField = ""
        Me.lbXx_contrcauz.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrcauz.TabIndex = 126
        Me.lbXx_contrcauz.Tooltip = ""
        Me.lbXx_contrcauz.UseMnemonic = False
        '
        'edTb_contrcauz
        '
        Me.edTb_contrcauz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrcauz.EditValue = "0"
        Me.edTb_contrcauz.Location = New System.Drawing.Point(284, 264)
        Me.edTb_contrcauz.Name = "edTb_contrcauz"
        Me.edTb_contrcauz.NTSDbField = ""
        Me.edTb_contrcauz.NTSFormat = "0"
        Me.edTb_contrcauz.NTSForzaVisZoom = False
        Me.edTb_contrcauz.NTSOldValue = ""
        Me.edTb_contrcauz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrcauz.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrcauz.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrcauz.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrcauz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrcauz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrcauz.Properties.AutoHeight = False
        Me.edTb_contrcauz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrcauz.Properties.MaxLength = 65536
        Me.edTb_contrcauz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrcauz.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrcauz.TabIndex = 55
        '
        'lbTb_contrcauz
        '
        Me.lbTb_contrcauz.AutoSize = True
        Me.lbTb_contrcauz.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrcauz.Location = New System.Drawing.Point(13, 267)
        Me.lbTb_contrcauz.Name = "lbTb_contrcauz"
        Me.lbTb_contrcauz.NTSDbField = ""
        Me.lbTb_contrcauz.Size = New System.Drawing.Size(142, 13)
        Me.lbTb_contrcauz.TabIndex = 125
        Me.lbTb_contrcauz.Text = "Contropartita Cauzioni vuoti"
        Me.lbTb_contrcauz.Tooltip = ""
        Me.lbTb_contrcauz.UseMnemonic = False
        '
        'lbXx_contrivrfp
        '
        Me.lbXx_contrivrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrivrfp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrivrfp.Location = New System.Drawing.Point(359, 238)
        Me.lbXx_contrivrfp.Name = "lbXx_contrivrfp"
        Me.lbXx_contrivrfp.NTSDbField = ""
        Me.lbXx_contrivrfp.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrivrfp.TabIndex = 123
        Me.lbXx_contrivrfp.Tooltip = ""
        Me.lbXx_contrivrfp.UseMnemonic = False
        '
        'edTb_contrivrfp
        '
        Me.edTb_contrivrfp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrivrfp.EditValue = "0"
        Me.edTb_contrivrfp.Location = New System.Drawing.Point(284, 238)
        Me.edTb_contrivrfp.Name = "edTb_contrivrfp"
        Me.edTb_contrivrfp.NTSDbField = ""
        Me.edTb_contrivrfp.NTSFormat = "0"
        Me.edTb_contrivrfp.NTSForzaVisZoom = False
        Me.edTb_contrivrfp.NTSOldValue = ""
        Me.edTb_contrivrfp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrivrfp.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrivrfp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrivrfp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrivrfp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrivrfp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrivrfp.Properties.AutoHeight = False
        Me.edTb_contrivrfp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrivrfp.Properties.MaxLength = 65536
        Me.edTb_contrivrfp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrivrfp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrivrfp.TabIndex = 54
        '
        'lbTb_contrivrfp
        '
        Me.lbTb_contrivrfp.AutoSize = True
        Me.lbTb_contrivrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrivrfp.Location = New System.Drawing.Point(13, 241)
        Me.lbTb_contrivrfp.Name = "lbTb_contrivrfp"
        Me.lbTb_contrivrfp.NTSDbField = ""
        Me.lbTb_contrivrfp.Size = New System.Drawing.Size(254, 13)
        Me.lbTb_contrivrfp.TabIndex = 122
        Me.lbTb_contrivrfp.Text = "Contropartita sottoconto Iva da R.F. non incassata"
        Me.lbTb_contrivrfp.Tooltip = ""
        Me.lbTb_contrivrfp.UseMnemonic = False
        '
        'lbXx_contrcrrfp
        '
        Me.lbXx_contrcrrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrcrrfp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrcrrfp.Location = New System.Drawing.Point(359, 212)
        Me.lbXx_contrcrrfp.Name = "lbXx_contrcrrfp"
        Me.lbXx_contrcrrfp.NTSDbField = ""
        Me.lbXx_contrcrrfp.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrcrrfp.TabIndex = 120
        Me.lbXx_contrcrrfp.Tooltip = ""
        Me.lbXx_contrcrrfp.UseMnemonic = False
        '
        'edTb_contrcrrfp
        '
        Me.edTb_contrcrrfp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrcrrfp.EditValue = "0"
        Me.edTb_contrcrrfp.Location = New System.Drawing.Point(284, 212)
        Me.edTb_contrcrrfp.Name = "edTb_contrcrrfp"
        Me.edTb_contrcrrfp.NTSDbField = ""
        Me.edTb_contrcrrfp.NTSFormat = "0"
        Me.edTb_contrcrrfp.NTSForzaVisZoom = False
        Me.edTb_contrcrrfp.NTSOldValue = ""
        Me.edTb_contrcrrfp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrcrrfp.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrcrrfp.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrcrrfp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrcrrfp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrcrrfp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrcrrfp.Properties.AutoHeight = False
        Me.edTb_contrcrrfp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrcrrfp.Properties.MaxLength = 65536
        Me.edTb_contrcrrfp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrcrrfp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrcrrfp.TabIndex = 53
        '
        'lbTb_contrcrrfp
        '
        Me.lbTb_contrcrrfp.AutoSize = True
        Me.lbTb_contrcrrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrcrrfp.Location = New System.Drawing.Point(13, 215)
        Me.lbTb_contrcrrfp.Name = "lbTb_contrcrrfp"
        Me.lbTb_contrcrrfp.NTSDbField = ""
        Me.lbTb_contrcrrfp.Size = New System.Drawing.Size(273, 13)
        Me.lbTb_contrcrrfp.TabIndex = 119
        Me.lbTb_contrcrrfp.Text = "Contropartita sott. crediti da R.F. non inc. (prestazioni)"
        Me.lbTb_contrcrrfp.Tooltip = ""
        Me.lbTb_contrcrrfp.UseMnemonic = False
        '
        'lbXx_contrcrrfc
        '
        Me.lbXx_contrcrrfc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrcrrfc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrcrrfc.Location = New System.Drawing.Point(359, 186)
        Me.lbXx_contrcrrfc.Name = "lbXx_contrcrrfc"
        Me.lbXx_contrcrrfc.NTSDbField = ""
        Me.lbXx_contrcrrfc.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrcrrfc.TabIndex = 117
        Me.lbXx_contrcrrfc.Tooltip = ""
        Me.lbXx_contrcrrfc.UseMnemonic = False
        '
        'edTb_contrcrrfc
        '
        Me.edTb_contrcrrfc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrcrrfc.EditValue = "0"
        Me.edTb_contrcrrfc.Location = New System.Drawing.Point(284, 186)
        Me.edTb_contrcrrfc.Name = "edTb_contrcrrfc"
        Me.edTb_contrcrrfc.NTSDbField = ""
        Me.edTb_contrcrrfc.NTSFormat = "0"
        Me.edTb_contrcrrfc.NTSForzaVisZoom = False
        Me.edTb_contrcrrfc.NTSOldValue = ""
        Me.edTb_contrcrrfc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrcrrfc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrcrrfc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrcrrfc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrcrrfc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrcrrfc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrcrrfc.Properties.AutoHeight = False
        Me.edTb_contrcrrfc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrcrrfc.Properties.MaxLength = 65536
        Me.edTb_contrcrrfc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrcrrfc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrcrrfc.TabIndex = 52
        '
        'lbTb_contrcrrfc
        '
        Me.lbTb_contrcrrfc.AutoSize = True
        Me.lbTb_contrcrrfc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrcrrfc.Location = New System.Drawing.Point(13, 189)
        Me.lbTb_contrcrrfc.Name = "lbTb_contrcrrfc"
        Me.lbTb_contrcrrfc.NTSDbField = ""
        Me.lbTb_contrcrrfc.Size = New System.Drawing.Size(258, 13)
        Me.lbTb_contrcrrfc.TabIndex = 116
        Me.lbTb_contrcrrfc.Text = "Contropartita sott. crediti da R.F. non inc. (cessioni)"
        Me.lbTb_contrcrrfc.Tooltip = ""
        Me.lbTb_contrcrrfc.UseMnemonic = False
        '
        'lbXx_contrriac
        '
        Me.lbXx_contrriac.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrriac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrriac.Location = New System.Drawing.Point(359, 160)
        Me.lbXx_contrriac.Name = "lbXx_contrriac"
        Me.lbXx_contrriac.NTSDbField = ""
        Me.lbXx_contrriac.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrriac.TabIndex = 114
        Me.lbXx_contrriac.Tooltip = ""
        Me.lbXx_contrriac.UseMnemonic = False
        '
        'edTb_contrriac
        '
        Me.edTb_contrriac.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrriac.EditValue = "0"
        Me.edTb_contrriac.Location = New System.Drawing.Point(284, 160)
        Me.edTb_contrriac.Name = "edTb_contrriac"
        Me.edTb_contrriac.NTSDbField = ""
        Me.edTb_contrriac.NTSFormat = "0"
        Me.edTb_contrriac.NTSForzaVisZoom = False
        Me.edTb_contrriac.NTSOldValue = ""
        Me.edTb_contrriac.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrriac.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrriac.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrriac.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrriac.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrriac.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrriac.Properties.AutoHeight = False
        Me.edTb_contrriac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrriac.Properties.MaxLength = 65536
        Me.edTb_contrriac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrriac.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrriac.TabIndex = 51
        '
        'lbTb_contrriac
        '
        Me.lbTb_contrriac.AutoSize = True
        Me.lbTb_contrriac.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrriac.Location = New System.Drawing.Point(13, 163)
        Me.lbTb_contrriac.Name = "lbTb_contrriac"
        Me.lbTb_contrriac.NTSDbField = ""
        Me.lbTb_contrriac.Size = New System.Drawing.Size(187, 13)
        Me.lbTb_contrriac.TabIndex = 113
        Me.lbTb_contrriac.Text = "Contropartita Ricavi spese accessorie"
        Me.lbTb_contrriac.Tooltip = ""
        Me.lbTb_contrriac.UseMnemonic = False
        '
        'lbXx_contrriin
        '
        Me.lbXx_contrriin.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrriin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrriin.Location = New System.Drawing.Point(359, 133)
        Me.lbXx_contrriin.Name = "lbXx_contrriin"
        Me.lbXx_contrriin.NTSDbField = ""
        Me.lbXx_contrriin.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrriin.TabIndex = 111
        Me.lbXx_contrriin.Tooltip = ""
        Me.lbXx_contrriin.UseMnemonic = False
        '
        'edTb_contrriin
        '
        Me.edTb_contrriin.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrriin.EditValue = "0"
        Me.edTb_contrriin.Location = New System.Drawing.Point(284, 133)
        Me.edTb_contrriin.Name = "edTb_contrriin"
        Me.edTb_contrriin.NTSDbField = ""
        Me.edTb_contrriin.NTSFormat = "0"
        Me.edTb_contrriin.NTSForzaVisZoom = False
        Me.edTb_contrriin.NTSOldValue = ""
        Me.edTb_contrriin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrriin.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrriin.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrriin.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrriin.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrriin.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrriin.Properties.AutoHeight = False
        Me.edTb_contrriin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrriin.Properties.MaxLength = 65536
        Me.edTb_contrriin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrriin.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrriin.TabIndex = 50
        '
        'lbTb_contrriin
        '
        Me.lbTb_contrriin.AutoSize = True
        Me.lbTb_contrriin.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrriin.Location = New System.Drawing.Point(13, 136)
        Me.lbTb_contrriin.Name = "lbTb_contrriin"
        Me.lbTb_contrriin.NTSDbField = ""
        Me.lbTb_contrriin.Size = New System.Drawing.Size(172, 13)
        Me.lbTb_contrriin.TabIndex = 110
        Me.lbTb_contrriin.Text = "Contropartita Ricavi spese incasso"
        Me.lbTb_contrriin.Tooltip = ""
        Me.lbTb_contrriin.UseMnemonic = False
        '
        'lbXx_contrribo
        '
        Me.lbXx_contrribo.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrribo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrribo.Location = New System.Drawing.Point(359, 107)
        Me.lbXx_contrribo.Name = "lbXx_contrribo"
        Me.lbXx_contrribo.NTSDbField = ""
        Me.lbXx_contrribo.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrribo.TabIndex = 108
        Me.lbXx_contrribo.Tooltip = ""
        Me.lbXx_contrribo.UseMnemonic = False
        '
        'edTb_contrribo
        '
        Me.edTb_contrribo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrribo.EditValue = "0"
        Me.edTb_contrribo.Location = New System.Drawing.Point(284, 107)
        Me.edTb_contrribo.Name = "edTb_contrribo"
        Me.edTb_contrribo.NTSDbField = ""
        Me.edTb_contrribo.NTSFormat = "0"
        Me.edTb_contrribo.NTSForzaVisZoom = False
        Me.edTb_contrribo.NTSOldValue = ""
        Me.edTb_contrribo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrribo.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrribo.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrribo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrribo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrribo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrribo.Properties.AutoHeight = False
        Me.edTb_contrribo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edTb_contrribo.Properties.MaxLength = 65536
        Me.edTb_contrribo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrribo.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrribo.TabIndex = 49
        '
        'lbTb_contrribo
        '
        Me.lbTb_contrribo.AutoSize = True
        Me.lbTb_contrribo.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrribo.Location = New System.Drawing.Point(13, 110)
        Me.lbTb_contrribo.Name = "lbTb_contrribo"
        Me.lbTb_contrribo.NTSDbField = ""
        Me.lbTb_contrribo.Size = New System.Drawing.Size(139, 13)
        Me.lbTb_contrribo.TabIndex = 107
        Me.lbTb_contrribo.Text = "Contropartita Ricavi da bolli"
        Me.lbTb_contrribo.Tooltip = ""
        Me.lbTb_contrribo.UseMnemonic = False
        '
        'lbXx_contromag
        '
        Me.lbXx_contromag.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contromag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contromag.Location = New System.Drawing.Point(359, 81)
        Me.lbXx_contromag.Name = "lbXx_contromag"
        Me.lbXx_contromag.NTSDbField = ""
        Me.lbXx_contromag.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contromag.TabIndex = 105
        Me.lbXx_contromag.Tooltip = ""
        Me.lbXx_contromag.UseMnemonic = False
        '
        'edTb_contromag
        '
        Me.edTb_contromag.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
