Imports SytaVan.CLN__STD
Imports System.ComponentModel

Partial Public Class FRMVEPEVE_F
    Inherits FRM__CHIL


    Private Sub InitializeComponentPart5()

        Me.NtsPanel1.Controls.Add(Me.lbXx_tipobfrka)
        Me.NtsPanel1.Controls.Add(Me.edTb_tipobfrka)
        Me.NtsPanel1.Controls.Add(Me.lbTb_tipobfrka)
        Me.NtsPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NtsPanel1.Location = New System.Drawing.Point(1, 0)
        Me.NtsPanel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.NtsPanel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NtsPanel1.Name = "NtsPanel1"
        Me.NtsPanel1.NTSActiveTrasparency = True
        Me.NtsPanel1.Size = New System.Drawing.Size(712, 282)
        Me.NtsPanel1.TabIndex = 2
        Me.NtsPanel1.Text = "NtsPanel1"
        '
        'lbXx_tipobfrkq
        '
        Me.lbXx_tipobfrkq.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkq.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkq.Location = New System.Drawing.Point(311, 210)
        Me.lbXx_tipobfrkq.Name = "lbXx_tipobfrkq"
        Me.lbXx_tipobfrkq.NTSDbField = ""
        Me.lbXx_tipobfrkq.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkq.TabIndex = 126
        Me.lbXx_tipobfrkq.Tooltip = ""
        Me.lbXx_tipobfrkq.UseMnemonic = False
        '
        'edTb_tipobfrkq
        '
        Me.edTb_tipobfrkq.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkq.Location = New System.Drawing.Point(236, 210)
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
        Me.edTb_tipobfrkq.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrkq.TextInt = 0
        '
        'lbTb_tipobfrkq
        '
        Me.lbTb_tipobfrkq.AutoSize = True
        Me.lbTb_tipobfrkq.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkq.Location = New System.Drawing.Point(13, 213)
        Me.lbTb_tipobfrkq.Name = "lbTb_tipobfrkq"
        Me.lbTb_tipobfrkq.NTSDbField = ""
        Me.lbTb_tipobfrkq.Size = New System.Drawing.Size(170, 13)
        Me.lbTb_tipobfrkq.TabIndex = 123
        Me.lbTb_tipobfrkq.Text = "Tipo bolla/fattura per PREVENTIVI"
        Me.lbTb_tipobfrkq.Tooltip = ""
        Me.lbTb_tipobfrkq.UseMnemonic = False
        '
        'lbXx_tipobfrkr
        '
        Me.lbXx_tipobfrkr.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkr.Location = New System.Drawing.Point(311, 187)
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
        Me.edTb_tipobfrkr.Location = New System.Drawing.Point(236, 187)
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
        Me.edTb_tipobfrkr.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrkr.TextInt = 0
        '
        'lbTb_tipobfrkr
        '
        Me.lbTb_tipobfrkr.AutoSize = True
        Me.lbTb_tipobfrkr.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkr.Location = New System.Drawing.Point(13, 190)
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
        Me.lbXx_tipobfrks.Location = New System.Drawing.Point(311, 164)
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
        Me.edTb_tipobfrks.Location = New System.Drawing.Point(236, 164)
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
        Me.edTb_tipobfrks.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrks.TextInt = 0
        '
        'lbTb_tipobfrks
        '
        Me.lbTb_tipobfrks.AutoSize = True
        Me.lbTb_tipobfrks.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrks.Location = New System.Drawing.Point(13, 167)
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
        Me.lbXx_tipobfrkn.Location = New System.Drawing.Point(311, 141)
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
        Me.edTb_tipobfrkn.Location = New System.Drawing.Point(236, 141)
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
        Me.edTb_tipobfrkn.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrkn.TextInt = 0
        '
        'lbTb_tipobfrkn
        '
        Me.lbTb_tipobfrkn.AutoSize = True
        Me.lbTb_tipobfrkn.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkn.Location = New System.Drawing.Point(13, 144)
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
        Me.lbXx_tipobfrkf.Location = New System.Drawing.Point(311, 95)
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
        Me.lbXx_tipobfrki.Location = New System.Drawing.Point(311, 118)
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
        Me.edTb_tipobfrki.Location = New System.Drawing.Point(236, 118)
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
        Me.edTb_tipobfrki.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrki.TextInt = 0
        '
        'lbTb_tipobfrki
        '
        Me.lbTb_tipobfrki.AutoSize = True
        Me.lbTb_tipobfrki.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrki.Location = New System.Drawing.Point(13, 121)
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
        Me.edTb_tipobfrkf.Location = New System.Drawing.Point(236, 95)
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
        Me.edTb_tipobfrkf.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrkf.TextInt = 0
        '
        'lbTb_tipobfrkf
        '
        Me.lbTb_tipobfrkf.AutoSize = True
        Me.lbTb_tipobfrkf.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkf.Location = New System.Drawing.Point(13, 98)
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
        Me.lbXx_tipobfrke.Location = New System.Drawing.Point(311, 72)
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
        Me.edTb_tipobfrke.Location = New System.Drawing.Point(236, 72)
        Me.edTb_tipobfrke.Name = "edTb_tipobfrke"
        Me.edTb_tipobfrke.NTSDbField = ""
        Me.edTb_tipobfrke.NTSFormat = "0"
        Me.edTb_tipobfrke.NTSForzaVisZoom = False
        Me.edTb_tipobfrke.NTSOldValue = ""
        Me.edTb_tipobfrke.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrke.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrke.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrke.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrke.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrke.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrke.Properties.AutoHeight = False
        Me.edTb_tipobfrke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrke.Properties.MaxLength = 65536
        Me.edTb_tipobfrke.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrke.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrke.TabIndex = 24
        Me.edTb_tipobfrke.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrke.TextInt = 0
        '
        'lbTb_tipobfrke
        '
        Me.lbTb_tipobfrke.AutoSize = True
        Me.lbTb_tipobfrke.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrke.Location = New System.Drawing.Point(13, 75)
        Me.lbTb_tipobfrke.Name = "lbTb_tipobfrke"
        Me.lbTb_tipobfrke.NTSDbField = ""
        Me.lbTb_tipobfrke.Size = New System.Drawing.Size(220, 13)
        Me.lbTb_tipobfrke.TabIndex = 101
        Me.lbTb_tipobfrke.Text = "Tipo bolla/fattura per NOTE ADDEB. EMESSE"
        Me.lbTb_tipobfrke.Tooltip = ""
        Me.lbTb_tipobfrke.UseMnemonic = False
        '
        'lbXx_tipobfrkc
        '
        Me.lbXx_tipobfrkc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkc.Location = New System.Drawing.Point(311, 49)
        Me.lbXx_tipobfrkc.Name = "lbXx_tipobfrkc"
        Me.lbXx_tipobfrkc.NTSDbField = ""
        Me.lbXx_tipobfrkc.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkc.TabIndex = 99
        Me.lbXx_tipobfrkc.Tooltip = ""
        Me.lbXx_tipobfrkc.UseMnemonic = False
        '
        'edTb_tipobfrkc
        '
        Me.edTb_tipobfrkc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkc.Location = New System.Drawing.Point(236, 49)
        Me.edTb_tipobfrkc.Name = "edTb_tipobfrkc"
        Me.edTb_tipobfrkc.NTSDbField = ""
        Me.edTb_tipobfrkc.NTSFormat = "0"
        Me.edTb_tipobfrkc.NTSForzaVisZoom = False
        Me.edTb_tipobfrkc.NTSOldValue = ""
        Me.edTb_tipobfrkc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrkc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrkc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrkc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrkc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrkc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrkc.Properties.AutoHeight = False
        Me.edTb_tipobfrkc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrkc.Properties.MaxLength = 65536
        Me.edTb_tipobfrkc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrkc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrkc.TabIndex = 23
        Me.edTb_tipobfrkc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrkc.TextInt = 0
        '
        'lbTb_tipobfrkc
        '
        Me.lbTb_tipobfrkc.AutoSize = True
        Me.lbTb_tipobfrkc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkc.Location = New System.Drawing.Point(13, 52)
        Me.lbTb_tipobfrkc.Name = "lbTb_tipobfrkc"
        Me.lbTb_tipobfrkc.NTSDbField = ""
        Me.lbTb_tipobfrkc.Size = New System.Drawing.Size(218, 13)
        Me.lbTb_tipobfrkc.TabIndex = 98
        Me.lbTb_tipobfrkc.Text = "Tipo bolla/fattura per CORRISPETT. EMESSI"
        Me.lbTb_tipobfrkc.Tooltip = ""
        Me.lbTb_tipobfrkc.UseMnemonic = False
        '
        'lbXx_tipobfrkb
        '
        Me.lbXx_tipobfrkb.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrkb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrkb.Location = New System.Drawing.Point(311, 26)
        Me.lbXx_tipobfrkb.Name = "lbXx_tipobfrkb"
        Me.lbXx_tipobfrkb.NTSDbField = ""
        Me.lbXx_tipobfrkb.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrkb.TabIndex = 96
        Me.lbXx_tipobfrkb.Tooltip = ""
        Me.lbXx_tipobfrkb.UseMnemonic = False
        '
        'edTb_tipobfrkb
        '
        Me.edTb_tipobfrkb.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrkb.Location = New System.Drawing.Point(236, 26)
        Me.edTb_tipobfrkb.Name = "edTb_tipobfrkb"
        Me.edTb_tipobfrkb.NTSDbField = ""
        Me.edTb_tipobfrkb.NTSFormat = "0"
        Me.edTb_tipobfrkb.NTSForzaVisZoom = False
        Me.edTb_tipobfrkb.NTSOldValue = ""
        Me.edTb_tipobfrkb.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrkb.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrkb.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrkb.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrkb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrkb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrkb.Properties.AutoHeight = False
        Me.edTb_tipobfrkb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrkb.Properties.MaxLength = 65536
        Me.edTb_tipobfrkb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrkb.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrkb.TabIndex = 22
        Me.edTb_tipobfrkb.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrkb.TextInt = 0
        '
        'lbTb_tipobfrkb
        '
        Me.lbTb_tipobfrkb.AutoSize = True
        Me.lbTb_tipobfrkb.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkb.Location = New System.Drawing.Point(13, 29)
        Me.lbTb_tipobfrkb.Name = "lbTb_tipobfrkb"
        Me.lbTb_tipobfrkb.NTSDbField = ""
        Me.lbTb_tipobfrkb.Size = New System.Drawing.Size(171, 13)
        Me.lbTb_tipobfrkb.TabIndex = 95
        Me.lbTb_tipobfrkb.Text = "Tipo bolla/fattura per DDT EMESSI"
        Me.lbTb_tipobfrkb.Tooltip = ""
        Me.lbTb_tipobfrkb.UseMnemonic = False
        '
        'lbXx_tipobfrka
        '
        Me.lbXx_tipobfrka.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tipobfrka.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tipobfrka.Location = New System.Drawing.Point(311, 3)
        Me.lbXx_tipobfrka.Name = "lbXx_tipobfrka"
        Me.lbXx_tipobfrka.NTSDbField = ""
        Me.lbXx_tipobfrka.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_tipobfrka.TabIndex = 93
        Me.lbXx_tipobfrka.Tooltip = ""
        Me.lbXx_tipobfrka.UseMnemonic = False
        '
        'edTb_tipobfrka
        '
        Me.edTb_tipobfrka.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tipobfrka.Location = New System.Drawing.Point(236, 3)
        Me.edTb_tipobfrka.Name = "edTb_tipobfrka"
        Me.edTb_tipobfrka.NTSDbField = ""
        Me.edTb_tipobfrka.NTSFormat = "0"
        Me.edTb_tipobfrka.NTSForzaVisZoom = False
        Me.edTb_tipobfrka.NTSOldValue = ""
        Me.edTb_tipobfrka.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tipobfrka.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tipobfrka.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tipobfrka.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tipobfrka.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tipobfrka.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tipobfrka.Properties.AutoHeight = False
        Me.edTb_tipobfrka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tipobfrka.Properties.MaxLength = 65536
        Me.edTb_tipobfrka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tipobfrka.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tipobfrka.TabIndex = 21
        Me.edTb_tipobfrka.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_tipobfrka.TextInt = 0
        '
        'lbTb_tipobfrka
        '
        Me.lbTb_tipobfrka.AutoSize = True
        Me.lbTb_tipobfrka.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrka.Location = New System.Drawing.Point(13, 6)
        Me.lbTb_tipobfrka.Name = "lbTb_tipobfrka"
        Me.lbTb_tipobfrka.NTSDbField = ""
        Me.lbTb_tipobfrka.Size = New System.Drawing.Size(222, 13)
        Me.lbTb_tipobfrka.TabIndex = 92
        Me.lbTb_tipobfrka.Text = "Tipo bolla/fattura per FATT. IMMED. EMESSE"
        Me.lbTb_tipobfrka.Tooltip = ""
        Me.lbTb_tipobfrka.UseMnemonic = False
        '
        'edXx_vlistin
        '
        Me.edXx_vlistin.BackColor = System.Drawing.Color.Transparent
        Me.edXx_vlistin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.edXx_vlistin.Location = New System.Drawing.Point(311, 91)
        Me.edXx_vlistin.Name = "edXx_vlistin"
        Me.edXx_vlistin.NTSDbField = ""
        Me.edXx_vlistin.Size = New System.Drawing.Size(386, 20)
        Me.edXx_vlistin.TabIndex = 132
        Me.edXx_vlistin.Tooltip = ""
        Me.edXx_vlistin.UseMnemonic = False
        '
        'FRMVEPEVE_F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(736, 341)
        Me.Controls.Add(Me.tabPeve)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = False
        Me.MaximizeBox = False
        Me.Name = "FRMVEPEVE_F"
        Me.Text = "PERSONALIZZAZIONE VENDITE"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabPeve, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPeve.ResumeLayout(False)
        Me.NtsTabPage1.ResumeLayout(False)
        CType(Me.pnPeve1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPeve1.ResumeLayout(False)
        Me.pnPeve1.PerformLayout()
        CType(Me.edTb_ivainc3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_datfinivainc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_ivainc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_datfinivainc3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caustib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_ivainc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_iva15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caustom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caucorr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_cauinc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caunoaf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caunoac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_cauemfs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_cauemft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage2.ResumeLayout(False)
        CType(Me.pnPeve2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPeve2.ResumeLayout(False)
        Me.pnPeve2.PerformLayout()
        CType(Me.edTb_contimba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conclpriv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_concauz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conriac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conriin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conribo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conomag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conabpa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conabat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_concas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage3.ResumeLayout(False)
        CType(Me.pnPeve3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPeve3.ResumeLayout(False)
        Me.pnPeve3.PerformLayout()
        CType(Me.fraFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFrame1.ResumeLayout(False)
        Me.fraFrame1.PerformLayout()
        CType(Me.ckTb_vdatora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_vscorpo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTb_vacurad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_vcautra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_vlistin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_vcaumag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_vmagazz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_vcontro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_vtipobf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage4.ResumeLayout(False)
        CType(Me.pnPeve4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPeve4.ResumeLayout(False)
        Me.pnPeve4.PerformLayout()
        CType(Me.edTb_caurfriep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caurfnonp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caurfparp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caurfincp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caurfriec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caurfnonc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caurfparc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_caurfincc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_conivrfp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_concrrfp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_concrrfc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage5.ResumeLayout(False)
        CType(Me.NtsPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsPanel1.ResumeLayout(False)
        Me.NtsPanel1.PerformLayout()
        CType(Me.edTb_tipobfrkq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrkr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrkn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrki.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrkf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrkc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrkb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
