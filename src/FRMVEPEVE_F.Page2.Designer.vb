Imports SytaVan.CLN__STD
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Class FRMVEPEVE_F

    Inherits SytaVan.FRM__CHIL
    Private Sub InitializeComponentPart2()
        '
        'edTb_caustom
        '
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
        Me.edTb_caustom.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caustom.TextInt = 0
        '
        'lbTb_caustom
        '
        Me.lbTb_caustom.AutoSize = True
        Me.lbTb_caustom.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caustom.Location = New System.Drawing.Point(13, 138)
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
        Me.lbXx_caucorr.Location = New System.Drawing.Point(311, 113)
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
        Me.edTb_caucorr.Location = New System.Drawing.Point(236, 113)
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
        Me.edTb_caucorr.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caucorr.TextInt = 0
        '
        'lbTb_caucorr
        '
        Me.lbTb_caucorr.AutoSize = True
        Me.lbTb_caucorr.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caucorr.Location = New System.Drawing.Point(13, 116)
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
        Me.lbXx_cauinc.Location = New System.Drawing.Point(311, 91)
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
        Me.edTb_cauinc.Location = New System.Drawing.Point(236, 91)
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
        Me.edTb_cauinc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_cauinc.TextInt = 0
        '
        'lbTb_Cauinc
        '
        Me.lbTb_Cauinc.AutoSize = True
        Me.lbTb_Cauinc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_Cauinc.Location = New System.Drawing.Point(13, 94)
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
        Me.lbXx_caunoaf.Location = New System.Drawing.Point(311, 69)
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
        Me.edTb_caunoaf.Location = New System.Drawing.Point(236, 69)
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
        Me.edTb_caunoaf.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caunoaf.TextInt = 0
        '
        'lbTb_caunoaf
        '
        Me.lbTb_caunoaf.AutoSize = True
        Me.lbTb_caunoaf.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caunoaf.Location = New System.Drawing.Point(13, 72)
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
        Me.lbXx_caunoac.Location = New System.Drawing.Point(311, 47)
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
        Me.edTb_caunoac.Location = New System.Drawing.Point(236, 47)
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
        Me.edTb_caunoac.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caunoac.TextInt = 0
        '
        'lbTb_caunoac
        '
        Me.lbTb_caunoac.AutoSize = True
        Me.lbTb_caunoac.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caunoac.Location = New System.Drawing.Point(13, 50)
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
        Me.lbXx_cauemfs.Location = New System.Drawing.Point(311, 25)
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
        Me.edTb_cauemfs.Location = New System.Drawing.Point(236, 25)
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
        Me.edTb_cauemfs.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_cauemfs.TextInt = 0
        '
        'lbTb_cauemfs
        '
        Me.lbTb_cauemfs.AutoSize = True
        Me.lbTb_cauemfs.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_cauemfs.Location = New System.Drawing.Point(13, 28)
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
        Me.edTb_cauemft.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_cauemft.TextInt = 0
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
        Me.NtsTabPage2.Size = New System.Drawing.Size(715, 279)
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
        Me.pnPeve2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPeve2.Location = New System.Drawing.Point(0, 0)
        Me.pnPeve2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPeve2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPeve2.Name = "pnPeve2"
        Me.pnPeve2.NTSActiveTrasparency = True
        Me.pnPeve2.Size = New System.Drawing.Size(715, 279)
        Me.pnPeve2.TabIndex = 0
        Me.pnPeve2.Text = "NtsPanel1"
        '
        'lbXx_contimba
        '
        Me.lbXx_contimba.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_contimba.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_contimba.Location = New System.Drawing.Point(330, 201)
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
        Me.edTb_contimba.Location = New System.Drawing.Point(236, 201)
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
        Me.edTb_contimba.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_contimba.TextInt = 0
        '
        'lbTb_contimba
        '
        Me.lbTb_contimba.AutoSize = True
        Me.lbTb_contimba.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_contimba.Location = New System.Drawing.Point(13, 204)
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
        Me.lbXx_conclpriv.Location = New System.Drawing.Point(330, 179)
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
        Me.edTb_conclpriv.Location = New System.Drawing.Point(236, 179)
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
        Me.edTb_conclpriv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conclpriv.TextInt = 0
        '
        'lbTb_conclpriv
        '
        Me.lbTb_conclpriv.AutoSize = True
        Me.lbTb_conclpriv.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conclpriv.Location = New System.Drawing.Point(13, 182)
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
        Me.lbXx_concauz.Location = New System.Drawing.Point(330, 157)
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
        Me.edTb_concauz.Location = New System.Drawing.Point(236, 157)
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
        Me.edTb_concauz.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_concauz.TextInt = 0
        '
        'lbTb_concauz
        '
        Me.lbTb_concauz.AutoSize = True
        Me.lbTb_concauz.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_concauz.Location = New System.Drawing.Point(13, 160)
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
        Me.lbXx_conriac.Location = New System.Drawing.Point(330, 136)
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
        Me.edTb_conriac.Location = New System.Drawing.Point(236, 135)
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
        Me.edTb_conriac.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conriac.TextInt = 0
        '
        'lbTb_conriac
        '
        Me.lbTb_conriac.AutoSize = True
        Me.lbTb_conriac.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conriac.Location = New System.Drawing.Point(13, 138)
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
        Me.lbXx_conriin.Location = New System.Drawing.Point(330, 113)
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
        Me.edTb_conriin.Location = New System.Drawing.Point(236, 113)
        Me.edTb_conriin.Name = "edTb_conriin"
        Me.edTb_conriin.NTSDbField = ""
        Me.edTb_conriin.NTSFormat = "0"
        Me.edTb_conriin.NTSForzaVisZoom = False
        Me.edTb_conriin.NTSOldValue = ""
        Me.edTb_conriin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_conriin.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_conriin.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_conriin.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_conriin.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_conriin.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_conriin.Properties.AutoHeight = False
        Me.edTb_conriin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_conriin.Properties.MaxLength = 65536
        Me.edTb_conriin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_conriin.Size = New System.Drawing.Size(88, 20)
        Me.edTb_conriin.TabIndex = 6
        Me.edTb_conriin.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_conriin.TextInt = 0
        '
        'lbTb_conriin
        '
        Me.lbTb_conriin.AutoSize = True
        Me.lbTb_conriin.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conriin.Location = New System.Drawing.Point(13, 116)
        Me.lbTb_conriin.Name = "lbTb_conriin"
        Me.lbTb_conriin.NTSDbField = ""
        Me.lbTb_conriin.Size = New System.Drawing.Size(202, 13)
        Me.lbTb_conriin.TabIndex = 107
        Me.lbTb_conriin.Text = "Conto contropartita Ricavi spese incasso"
        Me.lbTb_conriin.Tooltip = ""
        Me.lbTb_conriin.UseMnemonic = False
        '
        'lbXx_conribo
        '
        Me.lbXx_conribo.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conribo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conribo.Location = New System.Drawing.Point(330, 91)
        Me.lbXx_conribo.Name = "lbXx_conribo"
        Me.lbXx_conribo.NTSDbField = ""
        Me.lbXx_conribo.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_conribo.TabIndex = 105
        Me.lbXx_conribo.Tooltip = ""
        Me.lbXx_conribo.UseMnemonic = False
        '
        'edTb_conribo
        '
        Me.edTb_conribo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_conribo.Location = New System.Drawing.Point(236, 91)
        Me.edTb_conribo.Name = "edTb_conribo"
    End Sub
End Class
