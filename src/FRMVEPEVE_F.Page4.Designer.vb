Partial Class FRMVEPEVE_F
    Inherits SytaVan.FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Private Sub InitializeComponentPart4()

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
        Me.pnPeve4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPeve4.Location = New System.Drawing.Point(0, 0)
        Me.pnPeve4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPeve4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPeve4.Name = "pnPeve4"
        Me.pnPeve4.NTSActiveTrasparency = True
        Me.pnPeve4.Size = New System.Drawing.Size(715, 279)
        Me.pnPeve4.TabIndex = 0
        Me.pnPeve4.Text = "NtsPanel1"
        '
        'lbXx_caurfriep
        '
        Me.lbXx_caurfriep.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caurfriep.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caurfriep.Location = New System.Drawing.Point(359, 225)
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
        Me.edTb_caurfriep.Location = New System.Drawing.Point(284, 223)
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
        Me.edTb_caurfriep.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfriep.Properties.MaxLength = 65536
        Me.edTb_caurfriep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfriep.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfriep.TabIndex = 42
        Me.edTb_caurfriep.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfriep.TextInt = 0
        '
        'lbTb_caurfriep
        '
        Me.lbTb_caurfriep.AutoSize = True
        Me.lbTb_caurfriep.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfriep.Location = New System.Drawing.Point(13, 226)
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
        Me.lbXx_caurfnonp.Location = New System.Drawing.Point(359, 201)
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
        Me.edTb_caurfnonp.Location = New System.Drawing.Point(284, 201)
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
        Me.edTb_caurfnonp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfnonp.Properties.MaxLength = 65536
        Me.edTb_caurfnonp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfnonp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfnonp.TabIndex = 41
        Me.edTb_caurfnonp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfnonp.TextInt = 0
        '
        'lbTb_caurfnonp
        '
        Me.lbTb_caurfnonp.AutoSize = True
        Me.lbTb_caurfnonp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfnonp.Location = New System.Drawing.Point(13, 204)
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
        Me.lbXx_caurfparp.Location = New System.Drawing.Point(359, 179)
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
        Me.edTb_caurfparp.Location = New System.Drawing.Point(284, 179)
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
        Me.edTb_caurfparp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfparp.Properties.MaxLength = 65536
        Me.edTb_caurfparp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfparp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfparp.TabIndex = 40
        Me.edTb_caurfparp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfparp.TextInt = 0
        '
        'lbTb_caurfparp
        '
        Me.lbTb_caurfparp.AutoSize = True
        Me.lbTb_caurfparp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfparp.Location = New System.Drawing.Point(13, 182)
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
        Me.lbXx_caurfincp.Location = New System.Drawing.Point(359, 157)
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
        Me.edTb_caurfincp.Location = New System.Drawing.Point(284, 157)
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
        Me.edTb_caurfincp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfincp.Properties.MaxLength = 65536
        Me.edTb_caurfincp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfincp.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfincp.TabIndex = 39
        Me.edTb_caurfincp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfincp.TextInt = 0
        '
        'lbTb_caurfincp
        '
        Me.lbTb_caurfincp.AutoSize = True
        Me.lbTb_caurfincp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfincp.Location = New System.Drawing.Point(13, 160)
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
        Me.lbXx_caurfriec.Location = New System.Drawing.Point(359, 136)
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
        Me.edTb_caurfriec.Location = New System.Drawing.Point(284, 135)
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
        Me.edTb_caurfriec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfriec.Properties.MaxLength = 65536
        Me.edTb_caurfriec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfriec.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfriec.TabIndex = 38
        Me.edTb_caurfriec.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfriec.TextInt = 0
        '
        'lbTb_caurfriec
        '
        Me.lbTb_caurfriec.AutoSize = True
        Me.lbTb_caurfriec.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfriec.Location = New System.Drawing.Point(13, 138)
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
        Me.lbXx_caurfnonc.Location = New System.Drawing.Point(359, 113)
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
        Me.edTb_caurfnonc.Location = New System.Drawing.Point(284, 113)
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
        Me.edTb_caurfnonc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfnonc.Properties.MaxLength = 65536
        Me.edTb_caurfnonc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfnonc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfnonc.TabIndex = 37
        Me.edTb_caurfnonc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfnonc.TextInt = 0
        '
        'lbTb_caurfnonc
        '
        Me.lbTb_caurfnonc.AutoSize = True
        Me.lbTb_caurfnonc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfnonc.Location = New System.Drawing.Point(13, 116)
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
        Me.lbXx_caurfparc.Location = New System.Drawing.Point(359, 91)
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
        Me.edTb_caurfparc.Location = New System.Drawing.Point(284, 91)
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
        Me.edTb_caurfparc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfparc.Properties.MaxLength = 65536
        Me.edTb_caurfparc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfparc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfparc.TabIndex = 36
        Me.edTb_caurfparc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfparc.TextInt = 0
        '
        'lbTb_caurfparc
        '
        Me.lbTb_caurfparc.AutoSize = True
        Me.lbTb_caurfparc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfparc.Location = New System.Drawing.Point(13, 94)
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
        Me.lbXx_caurfincc.Location = New System.Drawing.Point(359, 69)
        Me.lbXx_caurfincc.Name = "lbXx_caurfincc"
        Me.lbXx_caurfincc.NTSDbField = ""
        Me.lbXx_caurfincc.Size = New System.Drawing.Size(340, 20)
        Me.lbXx_caurfincc.TabIndex = 105
        Me.lbXx_caurfincc.Tooltip = ""
        Me.lbXx_caurfincc.UseMnemonic = False
        '
        'edTb_caurfincc
        '
        Me.edTb_caurfincc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caurfincc.Location = New System.Drawing.Point(284, 69)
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
        Me.edTb_caurfincc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caurfincc.Properties.MaxLength = 65536
        Me.edTb_caurfincc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caurfincc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caurfincc.TabIndex = 35
        Me.edTb_caurfincc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caurfincc.TextInt = 0
        '
        'lbTb_caurfincc
        '
        Me.lbTb_caurfincc.AutoSize = True
        Me.lbTb_caurfincc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caurfincc.Location = New System.Drawing.Point(13, 72)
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
        Me.lbXx_conivrfp.Location = New System.Drawing.Point(378, 47)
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
        Me.edTb_conivrfp.Location = New System.Drawing.Point(284, 47)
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
        Me.edTb_conivrfp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conivrfp.Properties.MaxLength = 65536
        Me.edTb_conivrfp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conivrfp.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conivrfp.TabIndex = 34
        Me.edTb_conivrfp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conivrfp.TextInt = 0
        '
        'lbTb_conivrfp
        '
        Me.lbTb_conivrfp.AutoSize = True
        Me.lbTb_conivrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conivrfp.Location = New System.Drawing.Point(13, 50)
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
        Me.lbXx_concrrfp.Location = New System.Drawing.Point(378, 25)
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
        Me.edTb_concrrfp.Location = New System.Drawing.Point(284, 25)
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
        Me.edTb_concrrfp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_concrrfp.Properties.MaxLength = 65536
        Me.edTb_concrrfp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_concrrfp.Size = New System.Drawing.Size(88, 20)
        Me.edTb_concrrfp.TabIndex = 33
        Me.edTb_concrrfp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_concrrfp.TextInt = 0
        '
        'lbTb_concrrfp
        '
        Me.lbTb_concrrfp.AutoSize = True
        Me.lbTb_concrrfp.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_concrrfp.Location = New System.Drawing.Point(13, 28)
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
        Me.edTb_concrrfc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_concrrfc.Properties.MaxLength = 65536
        Me.edTb_concrrfc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_concrrfc.Size = New System.Drawing.Size(88, 20)
        Me.edTb_concrrfc.TabIndex = 32
        Me.edTb_concrrfc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_concrrfc.TextInt = 0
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
        Me.NtsTabPage5.Controls.Add(Me.NtsPanel1)
        Me.NtsTabPage5.Enable = True
        Me.NtsTabPage5.Name = "NtsTabPage5"
        Me.NtsTabPage5.Size = New System.Drawing.Size(715, 279)
        Me.NtsTabPage5.Text = "Pagina &5"
        '
        'NtsPanel1
        '
        Me.NtsPanel1.AllowDrop = True
        Me.NtsPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NtsPanel1.Appearance.Options.UseBackColor = True
        Me.NtsPanel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrkq)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrkq)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrkq)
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
    End Sub
End Class
