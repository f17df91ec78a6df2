Imports System.Data.SqlClient

Partial Public Class FRMVEPEVE
    Inherits FRM__CHIL
#Region " Codice generato da Progettazione Windows Form "
    Private Sub InitializeComponentPart3()
        '
        'edTb_conriin
        '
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
        '
        'lbTb_conriin
        '
        Me.lbTb_conriin.AutoSize = True
        Me.lbTb_conriin.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conriin.Location = New System.Drawing.Point(13, 136)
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
        Me.lbXx_conribo.Location = New System.Drawing.Point(330, 107)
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
        Me.edTb_conribo.EditValue = "0"
        Me.edTb_conribo.Location = New System.Drawing.Point(236, 107)
        Me.edTb_conribo.Name = "edTb_conribo"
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
        '
        'lbTb_conribo
        '
        Me.lbTb_conribo.AutoSize = True
        Me.lbTb_conribo.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conribo.Location = New System.Drawing.Point(13, 110)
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
        Me.lbXx_conomag.Location = New System.Drawing.Point(330, 81)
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
        Me.edTb_conomag.EditValue = "0"
        Me.edTb_conomag.Location = New System.Drawing.Point(236, 81)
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
        '
        'lbTb_conomag
        '
        Me.lbTb_conomag.AutoSize = True
        Me.lbTb_conomag.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conomag.Location = New System.Drawing.Point(13, 84)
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
        Me.lbXx_conabpa.Location = New System.Drawing.Point(330, 55)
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
        Me.edTb_conabpa.EditValue = "0"
        Me.edTb_conabpa.Location = New System.Drawing.Point(236, 55)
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
        '
        'lbTb_conabpa
        '
        Me.lbTb_conabpa.AutoSize = True
        Me.lbTb_conabpa.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conabpa.Location = New System.Drawing.Point(13, 58)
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
        Me.lbXx_conabat.Location = New System.Drawing.Point(330, 29)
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
        Me.edTb_conabat.EditValue = "0"
        Me.edTb_conabat.Location = New System.Drawing.Point(236, 29)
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
        '
        'lbTb_conabat
        '
        Me.lbTb_conabat.AutoSize = True
        Me.lbTb_conabat.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_conabat.Location = New System.Drawing.Point(13, 32)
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
        Me.edTb_concas.EditValue = "0"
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
        Me.NtsTabPage3.Size = New System.Drawing.Size(715, 347)
        Me.NtsTabPage3.Text = "Pagina &3"
        '
        'pnPeve3
        '
        Me.pnPeve3.AllowDrop = True
        Me.pnPeve3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPeve3.Appearance.Options.UseBackColor = True
        Me.pnPeve3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPeve3.Controls.Add(Me.edXx_vlistin)
        Me.pnPeve3.Controls.Add(Me.fraFrame2)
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
        Me.pnPeve3.Location = New System.Drawing.Point(3, 3)
        Me.pnPeve3.Name = "pnPeve3"
        Me.pnPeve3.NTSActiveTrasparency = True
        Me.pnPeve3.Size = New System.Drawing.Size(712, 341)
        Me.pnPeve3.TabIndex = 0
        Me.pnPeve3.Text = "NtsPanel1"
        '
        'edXx_vlistin
        '
        Me.edXx_vlistin.BackColor = System.Drawing.Color.Transparent
        Me.edXx_vlistin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.edXx_vlistin.Location = New System.Drawing.Point(311, 107)
        Me.edXx_vlistin.Name = "edXx_vlistin"
        Me.edXx_vlistin.NTSDbField = ""
        Me.edXx_vlistin.Size = New System.Drawing.Size(386, 20)
        Me.edXx_vlistin.TabIndex = 132
        Me.edXx_vlistin.Tooltip = ""
        Me.edXx_vlistin.UseMnemonic = False
        '
        'fraFrame2
        '
        Me.fraFrame2.AllowDrop = True
        Me.fraFrame2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fraFrame2.Appearance.Options.UseBackColor = True
        Me.fraFrame2.Controls.Add(Me.lbXx_tpbfresfor)
        Me.fraFrame2.Controls.Add(Me.edTb_tpbfresfor)
        Me.fraFrame2.Controls.Add(Me.lbTb_tpbfresfor)
        Me.fraFrame2.Controls.Add(Me.lbXx_tpbfrescli)
        Me.fraFrame2.Controls.Add(Me.edTb_tpbfrescli)
        Me.fraFrame2.Controls.Add(Me.lbTb_tpbfrescli)
        Me.fraFrame2.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraFrame2.Location = New System.Drawing.Point(16, 213)
        Me.fraFrame2.Name = "fraFrame2"
        Me.fraFrame2.Size = New System.Drawing.Size(681, 77)
        Me.fraFrame2.TabIndex = 130
        '
        'lbXx_tpbfresfor
        '
        Me.lbXx_tpbfresfor.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tpbfresfor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tpbfresfor.Location = New System.Drawing.Point(295, 49)
        Me.lbXx_tpbfresfor.Name = "lbXx_tpbfresfor"
        Me.lbXx_tpbfresfor.NTSDbField = ""
        Me.lbXx_tpbfresfor.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_tpbfresfor.TabIndex = 99
        Me.lbXx_tpbfresfor.Tooltip = ""
        Me.lbXx_tpbfresfor.UseMnemonic = False
        '
        'edTb_tpbfresfor
        '
        Me.edTb_tpbfresfor.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tpbfresfor.EditValue = "0"
        Me.edTb_tpbfresfor.Location = New System.Drawing.Point(220, 49)
        Me.edTb_tpbfresfor.Name = "edTb_tpbfresfor"
        Me.edTb_tpbfresfor.NTSDbField = ""
        Me.edTb_tpbfresfor.NTSFormat = "0"
        Me.edTb_tpbfresfor.NTSForzaVisZoom = False
        Me.edTb_tpbfresfor.NTSOldValue = ""
        Me.edTb_tpbfresfor.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tpbfresfor.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tpbfresfor.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tpbfresfor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tpbfresfor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tpbfresfor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tpbfresfor.Properties.AutoHeight = False
        Me.edTb_tpbfresfor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tpbfresfor.Properties.MaxLength = 65536
        Me.edTb_tpbfresfor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tpbfresfor.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tpbfresfor.TabIndex = 31
        '
        'lbTb_tpbfresfor
        '
        Me.lbTb_tpbfresfor.AutoSize = True
        Me.lbTb_tpbfresfor.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tpbfresfor.Location = New System.Drawing.Point(10, 52)
        Me.lbTb_tpbfresfor.Name = "lbTb_tpbfresfor"
        Me.lbTb_tpbfresfor.NTSDbField = ""
        Me.lbTb_tpbfresfor.Size = New System.Drawing.Size(151, 13)
        Me.lbTb_tpbfresfor.TabIndex = 98
        Me.lbTb_tpbfresfor.Text = "Tipo bolla/fattura resi fornitori"
        Me.lbTb_tpbfresfor.Tooltip = ""
        Me.lbTb_tpbfresfor.UseMnemonic = False
        '
        'lbXx_tpbfrescli
        '
        Me.lbXx_tpbfrescli.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_tpbfrescli.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_tpbfrescli.Location = New System.Drawing.Point(295, 23)
        Me.lbXx_tpbfrescli.Name = "lbXx_tpbfrescli"
        Me.lbXx_tpbfrescli.NTSDbField = ""
        Me.lbXx_tpbfrescli.Size = New System.Drawing.Size(369, 20)
        Me.lbXx_tpbfrescli.TabIndex = 96
        Me.lbXx_tpbfrescli.Tooltip = ""
        Me.lbXx_tpbfrescli.UseMnemonic = False
        '
        'edTb_tpbfrescli
        '
        Me.edTb_tpbfrescli.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_tpbfrescli.EditValue = "0"
        Me.edTb_tpbfrescli.Location = New System.Drawing.Point(220, 23)
        Me.edTb_tpbfrescli.Name = "edTb_tpbfrescli"
        Me.edTb_tpbfrescli.NTSDbField = ""
        Me.edTb_tpbfrescli.NTSFormat = "0"
        Me.edTb_tpbfrescli.NTSForzaVisZoom = False
        Me.edTb_tpbfrescli.NTSOldValue = ""
        Me.edTb_tpbfrescli.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_tpbfrescli.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_tpbfrescli.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_tpbfrescli.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_tpbfrescli.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_tpbfrescli.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_tpbfrescli.Properties.AutoHeight = False
        Me.edTb_tpbfrescli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_tpbfrescli.Properties.MaxLength = 65536
        Me.edTb_tpbfrescli.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_tpbfrescli.Size = New System.Drawing.Size(69, 20)
        Me.edTb_tpbfrescli.TabIndex = 30
        '
        'lbTb_tpbfrescli
        '
        Me.lbTb_tpbfrescli.AutoSize = True
        Me.lbTb_tpbfrescli.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tpbfrescli.Location = New System.Drawing.Point(10, 26)
        Me.lbTb_tpbfrescli.Name = "lbTb_tpbfrescli"
        Me.lbTb_tpbfrescli.NTSDbField = ""
        Me.lbTb_tpbfrescli.Size = New System.Drawing.Size(140, 13)
        Me.lbTb_tpbfrescli.TabIndex = 95
        Me.lbTb_tpbfrescli.Text = "Tipo bolla/fattura resi clienti"
        Me.lbTb_tpbfrescli.Tooltip = ""
        Me.lbTb_tpbfrescli.UseMnemonic = False
        '
        'fraFrame1
        '
        Me.fraFrame1.AllowDrop = True
        Me.fraFrame1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fraFrame1.Appearance.Options.UseBackColor = True
        Me.fraFrame1.Controls.Add(Me.ckTb_vdatora)
        Me.fraFrame1.Controls.Add(Me.ckTb_vscorpo)
        Me.fraFrame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraFrame1.Location = New System.Drawing.Point(416, 159)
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
        Me.lbTb_vacurad.Location = New System.Drawing.Point(13, 162)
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
        Me.cbTb_vacurad.Location = New System.Drawing.Point(236, 159)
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
        Me.lbXx_vcautra.Location = New System.Drawing.Point(311, 133)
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
        Me.edTb_vcautra.EditValue = "0"
        Me.edTb_vcautra.Location = New System.Drawing.Point(236, 133)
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
        '
        'lbTb_vcautra
        '
        Me.lbTb_vcautra.AutoSize = True
        Me.lbTb_vcautra.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vcautra.Location = New System.Drawing.Point(13, 136)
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
        Me.edTb_vlistin.EditValue = "0"
        Me.edTb_vlistin.Location = New System.Drawing.Point(236, 107)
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
        '
        'lbTb_vlistin
        '
        Me.lbTb_vlistin.AutoSize = True
        Me.lbTb_vlistin.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vlistin.Location = New System.Drawing.Point(13, 110)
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
        Me.lbXx_vcaumag.Location = New System.Drawing.Point(311, 81)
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
        Me.edTb_vcaumag.EditValue = "0"
        Me.edTb_vcaumag.Location = New System.Drawing.Point(236, 81)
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
        '
        'lbTb_vcaumag
        '
        Me.lbTb_vcaumag.AutoSize = True
        Me.lbTb_vcaumag.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_vcaumag.Location = New System.Drawing.Point(13, 84)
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
        Me.lbXx_vmagazz.Location = New System.Drawing.Point(311, 55)
        Me.lbXx_vmagazz.Name = "lbXx_vmagazz"
        Me.lbXx_vmagazz.NTSDbField = ""
        Me.lbXx_vmagazz.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_vmagazz.TabIndex = 99
        Me.lbXx_vmagazz.Tooltip = ""
    End Sub

#End Region

End Class
