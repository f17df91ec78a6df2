Partial Class FRMVEPEVE
    Inherits SytaVan.FRM__CHIL
    Private Sub InitializeComponentPart6()
        Me.edTb_contromag.EditValue = "0"
        Me.edTb_contromag.Location = New System.Drawing.Point(284, 81)
        Me.edTb_contromag.Name = "edTb_contromag"
        Me.edTb_contromag.NTSDbField = ""
        Me.edTb_contromag.NTSFormat = "0"
        Me.edTb_contromag.NTSForzaVisZoom = False
        Me.edTb_contromag.NTSOldValue = ""
        Me.edTb_contromag.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contromag.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contromag.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contromag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contromag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contromag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contromag.Properties.AutoHeight = False
        Me.edTb_contromag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_contromag.Properties.MaxLength = 65536
        Me.edTb_contromag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contromag.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contromag.TabIndex = 48
        '
        'lbTb_contromag
        '
        Me.lbTb_contromag.AutoSize = True
        Me.lbTb_contromag.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contromag.Location = New System.Drawing.Point(13, 84)
        Me.lbTb_contromag.Name = "lbTb_contromag"
        Me.lbTb_contromag.NTSDbField = ""
        Me.lbTb_contromag.Size = New System.Drawing.Size(148, 13)
        Me.lbTb_contromag.TabIndex = 104
        Me.lbTb_contromag.Text = "Contropartita Omaggi (costo)"
        Me.lbTb_contromag.Tooltip = ""
        Me.lbTb_contromag.UseMnemonic = False
        '
        'lbXx_contrabpa
        '
        Me.lbXx_contrabpa.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrabpa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrabpa.Location = New System.Drawing.Point(359, 55)
        Me.lbXx_contrabpa.Name = "lbXx_contrabpa"
        Me.lbXx_contrabpa.NTSDbField = ""
        Me.lbXx_contrabpa.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrabpa.TabIndex = 102
        Me.lbXx_contrabpa.Tooltip = ""
        Me.lbXx_contrabpa.UseMnemonic = False
        '
        'edTb_contrabpa
        '
        Me.edTb_contrabpa.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrabpa.EditValue = "0"
        Me.edTb_contrabpa.Location = New System.Drawing.Point(284, 55)
        Me.edTb_contrabpa.Name = "edTb_contrabpa"
        Me.edTb_contrabpa.NTSDbField = ""
        Me.edTb_contrabpa.NTSFormat = "0"
        Me.edTb_contrabpa.NTSForzaVisZoom = False
        Me.edTb_contrabpa.NTSOldValue = ""
        Me.edTb_contrabpa.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrabpa.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrabpa.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrabpa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrabpa.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrabpa.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrabpa.Properties.AutoHeight = False
        Me.edTb_contrabpa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_contrabpa.Properties.MaxLength = 65536
        Me.edTb_contrabpa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrabpa.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrabpa.TabIndex = 47
        '
        'lbTb_contrabpa
        '
        Me.lbTb_contrabpa.AutoSize = True
        Me.lbTb_contrabpa.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrabpa.Location = New System.Drawing.Point(13, 58)
        Me.lbTb_contrabpa.Name = "lbTb_contrabpa"
        Me.lbTb_contrabpa.NTSDbField = ""
        Me.lbTb_contrabpa.Size = New System.Drawing.Size(149, 13)
        Me.lbTb_contrabpa.TabIndex = 101
        Me.lbTb_contrabpa.Text = "Contropartita Abbuoni passivi"
        Me.lbTb_contrabpa.Tooltip = ""
        Me.lbTb_contrabpa.UseMnemonic = False
        '
        'lbXx_contrabat
        '
        Me.lbXx_contrabat.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrabat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrabat.Location = New System.Drawing.Point(359, 29)
        Me.lbXx_contrabat.Name = "lbXx_contrabat"
        Me.lbXx_contrabat.NTSDbField = ""
        Me.lbXx_contrabat.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrabat.TabIndex = 99
        Me.lbXx_contrabat.Tooltip = ""
        Me.lbXx_contrabat.UseMnemonic = False
        '
        'edTb_contrabat
        '
        Me.edTb_contrabat.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrabat.EditValue = "0"
        Me.edTb_contrabat.Location = New System.Drawing.Point(284, 29)
        Me.edTb_contrabat.Name = "edTb_contrabat"
        Me.edTb_contrabat.NTSDbField = ""
        Me.edTb_contrabat.NTSFormat = "0"
        Me.edTb_contrabat.NTSForzaVisZoom = False
        Me.edTb_contrabat.NTSOldValue = ""
        Me.edTb_contrabat.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrabat.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrabat.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrabat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrabat.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrabat.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrabat.Properties.AutoHeight = False
        Me.edTb_contrabat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_contrabat.Properties.MaxLength = 65536
        Me.edTb_contrabat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrabat.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrabat.TabIndex = 46
        '
        'lbTb_contrabat
        '
        Me.lbTb_contrabat.AutoSize = True
        Me.lbTb_contrabat.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrabat.Location = New System.Drawing.Point(13, 32)
        Me.lbTb_contrabat.Name = "lbTb_contrabat"
        Me.lbTb_contrabat.NTSDbField = ""
        Me.lbTb_contrabat.Size = New System.Drawing.Size(141, 13)
        Me.lbTb_contrabat.TabIndex = 98
        Me.lbTb_contrabat.Text = "Contropartita Abbuoni attivi"
        Me.lbTb_contrabat.Tooltip = ""
        Me.lbTb_contrabat.UseMnemonic = False
        '
        'lbXx_contrcas
        '
        Me.lbXx_contrcas.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contrcas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contrcas.Location = New System.Drawing.Point(359, 3)
        Me.lbXx_contrcas.Name = "lbXx_contrcas"
        Me.lbXx_contrcas.NTSDbField = ""
        Me.lbXx_contrcas.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_contrcas.TabIndex = 96
        Me.lbXx_contrcas.Tooltip = ""
        Me.lbXx_contrcas.UseMnemonic = False
        '
        'edTb_contrcas
        '
        Me.edTb_contrcas.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_contrcas.EditValue = "0"
        Me.edTb_contrcas.Location = New System.Drawing.Point(284, 3)
        Me.edTb_contrcas.Name = "edTb_contrcas"
        Me.edTb_contrcas.NTSDbField = ""
        Me.edTb_contrcas.NTSFormat = "0"
        Me.edTb_contrcas.NTSForzaVisZoom = False
        Me.edTb_contrcas.NTSOldValue = ""
        Me.edTb_contrcas.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_contrcas.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_contrcas.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_contrcas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_contrcas.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_contrcas.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_contrcas.Properties.AutoHeight = False
        Me.edTb_contrcas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_contrcas.Properties.MaxLength = 65536
        Me.edTb_contrcas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_contrcas.Size = New System.Drawing.Size(69, 20)
        Me.edTb_contrcas.TabIndex = 45
        '
        'lbTb_contrcas
        '
        Me.lbTb_contrcas.AutoSize = True
        Me.lbTb_contrcas.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contrcas.Location = New System.Drawing.Point(13, 6)
        Me.lbTb_contrcas.Name = "lbTb_contrcas"
        Me.lbTb_contrcas.NTSDbField = ""
        Me.lbTb_contrcas.Size = New System.Drawing.Size(104, 13)
        Me.lbTb_contrcas.TabIndex = 95
        Me.lbTb_contrcas.Text = "Contropartita Cassa"
        Me.lbTb_contrcas.Tooltip = ""
        Me.lbTb_contrcas.UseMnemonic = False
        '
        'NtsTabPage6
        '
        Me.NtsTabPage6.AllowDrop = True
        Me.NtsTabPage6.Controls.Add(Me.NtsPanel1)
        Me.NtsTabPage6.Enable = True
        Me.NtsTabPage6.Name = "NtsTabPage6"
        Me.NtsTabPage6.Size = New System.Drawing.Size(715, 347)
        Me.NtsTabPage6.Text = "Pagina &6"
        '
        'NtsPanel1
        '
        Me.NtsPanel1.AllowDrop = True
        Me.NtsPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NtsPanel1.Appearance.Options.UseBackColor = True
        Me.NtsPanel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkq)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrko)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrko)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrko)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkq)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkq)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkx)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkx)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkx)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkr)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkr)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkr)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrks)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrks)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrks)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkn)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkn)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkn)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkf)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrki)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrki)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrki)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkf)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkf)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrke)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrke)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrke)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkc)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkc)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkc)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkb)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkb)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkb)
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrka)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrka)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrka)
        Me.NtsPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NtsPanel1.Location = New System.Drawing.Point(1, 3)
        Me.NtsPanel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.NtsPanel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NtsPanel1.Name = "NtsPanel1"
        Me.NtsPanel1.NTSActiveTrasparency = True
        Me.NtsPanel1.Size = New System.Drawing.Size(712, 341)
        Me.NtsPanel1.TabIndex = 1
        Me.NtsPanel1.Text = "NtsPanel1"
        '
        'lbXx_tipobfrkq
        '
        Me.lbXx_tipobfrkq.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkq.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkq.Location = New System.Drawing.Point(311, 263)
        Me.lbXx_tipobfrkq.Name = "lbXx_tipobfrkq"
        Me.lbXx_tipobfrkq.NTSDbField = ""
        Me.lbXx_tipobfrkq.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkq.TabIndex = 126
        Me.lbXx_tipobfrkq.Tooltip = ""
        Me.lbXx_tipobfrkq.UseMnemonic = False
        '
        'lbXx_tipobfrko
        '
        Me.lbXx_tipobfrko.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrko.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrko.Location = New System.Drawing.Point(311, 289)
        Me.lbXx_tipobfrko.Name = "lbXx_tipobfrko"
        Me.lbXx_tipobfrko.NTSDbField = ""
        Me.lbXx_tipobfrko.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrko.TabIndex = 125
        Me.lbXx_tipobfrko.Tooltip = ""
        Me.lbXx_tipobfrko.UseMnemonic = False
        '
        'edTb_tipobfrko
        '
        Me.edTb_tipobfrko.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrko.EditValue = "0"
        Me.edTb_tipobfrko.Location = New System.Drawing.Point(236, 289)
        Me.edTb_tipobfrko.Name = "edTb_tipobfrko"
        Me.edTb_tipobfrko.NTSDbField = ""
        Me.edTb_tipobfrko.NTSFormat = "0"
        Me.edTb_tipobfrko.NTSForzaVisZoom = False
        Me.edTb_tipobfrko.NTSOldValue = ""
        Me.edTb_tipobfrko.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrko.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrko.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrko.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrko.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrko.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrko.Properties.AutoHeight = False
        Me.edTb_tipobfrko.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrko.Properties.MaxLength = 65536
        Me.edTb_tipobfrko.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrko.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrko.TabIndex = 114
        '
        'lbTb_tipobfrko
        '
        Me.lbTb_tipobfrko.AutoSize = True
        Me.lbTb_tipobfrko.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrko.Location = New System.Drawing.Point(13, 292)
        Me.lbTb_tipobfrko.Name = "lbTb_tipobfrko"
        Me.lbTb_tipobfrko.NTSDbField = ""
        Me.lbTb_tipobfrko.Size = New System.Drawing.Size(207, 13)
        Me.lbTb_tipobfrko.TabIndex = 124
        Me.lbTb_tipobfrko.Text = "Tipo bolla/fattura per IMP. DI COMMESSA"
        Me.lbTb_tipobfrko.Tooltip = ""
        Me.lbTb_tipobfrko.UseMnemonic = False
        '
        'edTb_tipobfrkq
        '
        Me.edTb_tipobfrkq.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkq.EditValue = "0"
        Me.edTb_tipobfrkq.Location = New System.Drawing.Point(236, 263)
        Me.edTb_tipobfrkq.Name = "edTb_tipobfrkq"
        Me.edTb_tipobfrkq.NTSDbField = ""
        Me.edTb_tipobfrkq.NTSFormat = "0"
        Me.edTb_tipobfrkq.NTSForzaVisZoom = False
        Me.edTb_tipobfrkq.NTSOldValue = ""
        Me.edTb_tipobfrkq.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrkq.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrkq.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrkq.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrkq.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrkq.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrkq.Properties.AutoHeight = False
        Me.edTb_tipobfrkq.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrkq.Properties.MaxLength = 65536
        Me.edTb_tipobfrkq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrkq.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrkq.TabIndex = 113
        '
        'lbTb_tipobfrkq
        '
        Me.lbTb_tipobfrkq.AutoSize = True
        Me.lbTb_tipobfrkq.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkq.Location = New System.Drawing.Point(13, 266)
        Me.lbTb_tipobfrkq.Name = "lbTb_tipobfrkq"
        Me.lbTb_tipobfrkq.NTSDbField = ""
        Me.lbTb_tipobfrkq.Size = New System.Drawing.Size(170, 13)
        Me.lbTb_tipobfrkq.TabIndex = 123
        Me.lbTb_tipobfrkq.Text = "Tipo bolla/fattura per PREVENTIVI"
        Me.lbTb_tipobfrkq.Tooltip = ""
        Me.lbTb_tipobfrkq.UseMnemonic = False
        '
        'lbXx_tipobfrkx
        '
        Me.lbXx_tipobfrkx.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkx.Location = New System.Drawing.Point(311, 237)
        Me.lbXx_tipobfrkx.Name = "lbXx_tipobfrkx"
        Me.lbXx_tipobfrkx.NTSDbField = ""
        Me.lbXx_tipobfrkx.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkx.TabIndex = 122
        Me.lbXx_tipobfrkx.Tooltip = ""
        Me.lbXx_tipobfrkx.UseMnemonic = False
        '
        'edTb_tipobfrkx
        '
        Me.edTb_tipobfrkx.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkx.EditValue = "0"
        Me.edTb_tipobfrkx.Location = New System.Drawing.Point(236, 237)
        Me.edTb_tipobfrkx.Name = "edTb_tipobfrkx"
        Me.edTb_tipobfrkx.NTSDbField = ""
        Me.edTb_tipobfrkx.NTSFormat = "0"
        Me.edTb_tipobfrkx.NTSForzaVisZoom = False
        Me.edTb_tipobfrkx.NTSOldValue = ""
        Me.edTb_tipobfrkx.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrkx.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrkx.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrkx.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrkx.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrkx.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrkx.Properties.AutoHeight = False
        Me.edTb_tipobfrkx.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrkx.Properties.MaxLength = 65536
        Me.edTb_tipobfrkx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrkx.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrkx.TabIndex = 112
        '
        'lbTb_tipobfrkx
        '
        Me.lbTb_tipobfrkx.AutoSize = True
        Me.lbTb_tipobfrkx.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkx.Location = New System.Drawing.Point(13, 240)
        Me.lbTb_tipobfrkx.Name = "lbTb_tipobfrkx"
        Me.lbTb_tipobfrkx.NTSDbField = ""
        Me.lbTb_tipobfrkx.Size = New System.Drawing.Size(187, 13)
        Me.lbTb_tipobfrkx.TabIndex = 121
        Me.lbTb_tipobfrkx.Text = "Tipo bolla/fattura per IMP. DI TRASF."
        Me.lbTb_tipobfrkx.Tooltip = ""
        Me.lbTb_tipobfrkx.UseMnemonic = False
        '
        'lbXx_tipobfrkr
        '
        Me.lbXx_tipobfrkr.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkr.Location = New System.Drawing.Point(311, 211)
        Me.lbXx_tipobfrkr.Name = "lbXx_tipobfrkr"
        Me.lbXx_tipobfrkr.NTSDbField = ""
        Me.lbXx_tipobfrkr.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkr.TabIndex = 120
        Me.lbXx_tipobfrkr.Tooltip = ""
        Me.lbXx_tipobfrkr.UseMnemonic = False
        '
        'edTb_tipobfrkr
        '
        Me.edTb_tipobfrkr.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkr.EditValue = "0"
        Me.edTb_tipobfrkr.Location = New System.Drawing.Point(236, 211)
        Me.edTb_tipobfrkr.Name = "edTb_tipobfrkr"
        Me.edTb_tipobfrkr.NTSDbField = ""
        Me.edTb_tipobfrkr.NTSFormat = "0"
        Me.edTb_tipobfrkr.NTSForzaVisZoom = False
        Me.edTb_tipobfrkr.NTSOldValue = ""
        Me.edTb_tipobfrkr.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrkr.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrkr.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrkr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrkr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrkr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrkr.Properties.AutoHeight = False
        Me.edTb_tipobfrkr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrkr.Properties.MaxLength = 65536
        Me.edTb_tipobfrkr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrkr.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrkr.TabIndex = 111
        '
        'lbTb_tipobfrkr
        '
        Me.lbTb_tipobfrkr.AutoSize = True
        Me.lbTb_tipobfrkr.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkr.Location = New System.Drawing.Point(13, 214)
        Me.lbTb_tipobfrkr.Name = "lbTb_tipobfrkr"
        Me.lbTb_tipobfrkr.NTSDbField = ""
        Me.lbTb_tipobfrkr.Size = New System.Drawing.Size(221, 13)
        Me.lbTb_tipobfrkr.TabIndex = 119
        Me.lbTb_tipobfrkr.Text = "Tipo bolla/fattura per IMP. CL./ IMP. CL. AP."
        Me.lbTb_tipobfrkr.Tooltip = ""
        Me.lbTb_tipobfrkr.UseMnemonic = False
        '
        'lbXx_tipobfrks
        '
        Me.lbXx_tipobfrks.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrks.Location = New System.Drawing.Point(311, 185)
        Me.lbXx_tipobfrks.Name = "lbXx_tipobfrks"
        Me.lbXx_tipobfrks.NTSDbField = ""
        Me.lbXx_tipobfrks.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrks.TabIndex = 118
        Me.lbXx_tipobfrks.Tooltip = ""
        Me.lbXx_tipobfrks.UseMnemonic = False
        '
        'edTb_tipobfrks
        '
        Me.edTb_tipobfrks.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrks.EditValue = "0"
        Me.edTb_tipobfrks.Location = New System.Drawing.Point(236, 185)
        Me.edTb_tipobfrks.Name = "edTb_tipobfrks"
        Me.edTb_tipobfrks.NTSDbField = ""
        Me.edTb_tipobfrks.NTSFormat = "0"
        Me.edTb_tipobfrks.NTSForzaVisZoom = False
        Me.edTb_tipobfrks.NTSOldValue = ""
        Me.edTb_tipobfrks.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrks.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrks.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrks.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrks.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrks.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrks.Properties.AutoHeight = False
        Me.edTb_tipobfrks.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrks.Properties.MaxLength = 65536
        Me.edTb_tipobfrks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrks.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrks.TabIndex = 110
        '
        'lbTb_tipobfrks
        '
        Me.lbTb_tipobfrks.AutoSize = True
        Me.lbTb_tipobfrks.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrks.Location = New System.Drawing.Point(13, 188)
        Me.lbTb_tipobfrks.Name = "lbTb_tipobfrks"
        Me.lbTb_tipobfrks.NTSDbField = ""
        Me.lbTb_tipobfrks.Size = New System.Drawing.Size(218, 13)
        Me.lbTb_tipobfrks.TabIndex = 117
        Me.lbTb_tipobfrks.Text = "Tipo bolla/fattura per FATT./RIC. FISC. EM."
        Me.lbTb_tipobfrks.Tooltip = ""
        Me.lbTb_tipobfrks.UseMnemonic = False
        '
        'lbXx_tipobfrkn
        '
        Me.lbXx_tipobfrkn.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkn.Location = New System.Drawing.Point(311, 159)
        Me.lbXx_tipobfrkn.Name = "lbXx_tipobfrkn"
        Me.lbXx_tipobfrkn.NTSDbField = ""
        Me.lbXx_tipobfrkn.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkn.TabIndex = 116
        Me.lbXx_tipobfrkn.Tooltip = ""
        Me.lbXx_tipobfrkn.UseMnemonic = False
        '
        'edTb_tipobfrkn
        '
        Me.edTb_tipobfrkn.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkn.EditValue = "0"
        Me.edTb_tipobfrkn.Location = New System.Drawing.Point(236, 159)
        Me.edTb_tipobfrkn.Name = "edTb_tipobfrkn"
        Me.edTb_tipobfrkn.NTSDbField = ""
        Me.edTb_tipobfrkn.NTSFormat = "0"
        Me.edTb_tipobfrkn.NTSForzaVisZoom = False
        Me.edTb_tipobfrkn.NTSOldValue = ""
        Me.edTb_tipobfrkn.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrkn.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrkn.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrkn.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrkn.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrkn.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrkn.Properties.AutoHeight = False
        Me.edTb_tipobfrkn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrkn.Properties.MaxLength = 65536
        Me.edTb_tipobfrkn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrkn.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrkn.TabIndex = 109
        '
        'lbTb_tipobfrkn
        '
        Me.lbTb_tipobfrkn.AutoSize = True
        Me.lbTb_tipobfrkn.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkn.Location = New System.Drawing.Point(13, 162)
        Me.lbTb_tipobfrkn.Name = "lbTb_tipobfrkn"
        Me.lbTb_tipobfrkn.NTSDbField = ""
        Me.lbTb_tipobfrkn.Size = New System.Drawing.Size(224, 13)
        Me.lbTb_tipobfrkn.TabIndex = 115
        Me.lbTb_tipobfrkn.Text = "Tipo bolla/fattura per NOTE ACCRED EMESSE"
        Me.lbTb_tipobfrkn.Tooltip = ""
        Me.lbTb_tipobfrkn.UseMnemonic = False
        '
        'lbXx_tipobfrkf
        '
        Me.lbXx_tipobfrkf.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkf.Location = New System.Drawing.Point(311, 107)
        Me.lbXx_tipobfrkf.Name = "lbXx_tipobfrkf"
        Me.lbXx_tipobfrkf.NTSDbField = ""
        Me.lbXx_tipobfrkf.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkf.TabIndex = 108
        Me.lbXx_tipobfrkf.Tooltip = ""
        Me.lbXx_tipobfrkf.UseMnemonic = False
        '
        'lbXx_tipobfrki
        '
        Me.lbXx_tipobfrki.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrki.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrki.Location = New System.Drawing.Point(311, 133)
        Me.lbXx_tipobfrki.Name = "lbXx_tipobfrki"
        Me.lbXx_tipobfrki.NTSDbField = ""
        Me.lbXx_tipobfrki.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrki.TabIndex = 107
        Me.lbXx_tipobfrki.Tooltip = ""
        Me.lbXx_tipobfrki.UseMnemonic = False
        '
        'edTb_tipobfrki
        '
        Me.edTb_tipobfrki.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrki.EditValue = "0"
        Me.edTb_tipobfrki.Location = New System.Drawing.Point(236, 133)
        Me.edTb_tipobfrki.Name = "edTb_tipobfrki"
        Me.edTb_tipobfrki.NTSDbField = ""
        Me.edTb_tipobfrki.NTSFormat = "0"
        Me.edTb_tipobfrki.NTSForzaVisZoom = False
        Me.edTb_tipobfrki.NTSOldValue = ""
        Me.edTb_tipobfrki.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrki.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrki.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrki.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrki.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrki.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrki.Properties.AutoHeight = False
        Me.edTb_tipobfrki.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrki.Properties.MaxLength = 65536
        Me.edTb_tipobfrki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrki.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrki.TabIndex = 26
        '
        'lbTb_tipobfrki
        '
        Me.lbTb_tipobfrki.AutoSize = True
        Me.lbTb_tipobfrki.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrki.Location = New System.Drawing.Point(13, 136)
        Me.lbTb_tipobfrki.Name = "lbTb_tipobfrki"
        Me.lbTb_tipobfrki.NTSDbField = ""
        Me.lbTb_tipobfrki.Size = New System.Drawing.Size(217, 13)
        Me.lbTb_tipobfrki.TabIndex = 106
        Me.lbTb_tipobfrki.Text = "Tipo bolla/fattura per RIEM. RIC. FISC. EM."
        Me.lbTb_tipobfrki.Tooltip = ""
        Me.lbTb_tipobfrki.UseMnemonic = False
        '
        'edTb_tipobfrkf
        '
        Me.edTb_tipobfrkf.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkf.EditValue = "0"
        Me.edTb_tipobfrkf.Location = New System.Drawing.Point(236, 107)
        Me.edTb_tipobfrkf.Name = "edTb_tipobfrkf"
        Me.edTb_tipobfrkf.NTSDbField = ""
        Me.edTb_tipobfrkf.NTSFormat = "0"
        Me.edTb_tipobfrkf.NTSForzaVisZoom = False
        Me.edTb_tipobfrkf.NTSOldValue = ""
        Me.edTb_tipobfrkf.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrkf.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrkf.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrkf.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrkf.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrkf.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrkf.Properties.AutoHeight = False
        Me.edTb_tipobfrkf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrkf.Properties.MaxLength = 65536
        Me.edTb_tipobfrkf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrkf.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrkf.TabIndex = 25
        '
        'lbTb_tipobfrkf
        '
        Me.lbTb_tipobfrkf.AutoSize = True
        Me.lbTb_tipobfrkf.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkf.Location = New System.Drawing.Point(13, 110)
        Me.lbTb_tipobfrkf.Name = "lbTb_tipobfrkf"
        Me.lbTb_tipobfrkf.NTSDbField = ""
        Me.lbTb_tipobfrkf.Size = New System.Drawing.Size(205, 13)
        Me.lbTb_tipobfrkf.TabIndex = 104
        Me.lbTb_tipobfrkf.Text = "Tipo bolla/fattura per RIC. FISC. EMESSE"
        Me.lbTb_tipobfrkf.Tooltip = ""
        Me.lbTb_tipobfrkf.UseMnemonic = False
        '
        'lbXx_tipobfrke
        '
        Me.lbXx_tipobfrke.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrke.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrke.Location = New System.Drawing.Point(311, 81)
        Me.lbXx_tipobfrke.Name = "lbXx_tipobfrke"
        Me.lbXx_tipobfrke.NTSDbField = ""
        Me.lbXx_tipobfrke.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrke.TabIndex = 102
        Me.lbXx_tipobfrke.Tooltip = ""
        Me.lbXx_tipobfrke.UseMnemonic = False
        '
        'edTb_tipobfrke
        '
        Me.edTb_tipobfrke.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrke.EditValue = "0"
    End Sub

End Class
