Partial Class  FRMVEPEVE
    Inherits SytaVan.FRM__CHIL

#Region " Codice generato da Progettazione Windows Form "

    Private Sub InitializeComponentPart7()

        '
        'edTb_tipobfrke
        '
        Me.edTb_tipobfrke.Location = New System.Drawing.Point(236, 81)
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

        '
        'lbTb_tipobfrke
        '
        Me.lbTb_tipobfrke.AutoSize = True
        Me.lbTb_tipobfrke.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrke.Location = New System.Drawing.Point(13, 84)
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
        Me.lbXx_tipobfrkc.Location = New System.Drawing.Point(311, 55)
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
        Me.edTb_tipobfrkc.EditValue = "0"
        Me.edTb_tipobfrkc.Location = New System.Drawing.Point(236, 55)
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

        '
        'lbTb_tipobfrkc
        '
        Me.lbTb_tipobfrkc.AutoSize = True
        Me.lbTb_tipobfrkc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkc.Location = New System.Drawing.Point(13, 58)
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
        Me.lbXx_tipobfrkb.Location = New System.Drawing.Point(311, 29)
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
        Me.edTb_tipobfrkb.EditValue = "0"
        Me.edTb_tipobfrkb.Location = New System.Drawing.Point(236, 29)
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

        '
        'lbTb_tipobfrkb
        '
        Me.lbTb_tipobfrkb.AutoSize = True
        Me.lbTb_tipobfrkb.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_tipobfrkb.Location = New System.Drawing.Point(13, 32)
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
        Me.edTb_tipobfrka.EditValue = "0"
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
        'FRMVEPEVE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(748, 426)
        Me.Controls.Add(Me.tabPeve)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = False
        Me.MaximizeBox = False
        Me.Name = "FRMVEPEVE"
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
        CType(Me.fraFrame2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFrame2.ResumeLayout(False)
        Me.fraFrame2.PerformLayout()
        CType(Me.edTb_tpbfresfor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tpbfrescli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.edTb_caunoacat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_cauemftat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.pnPeve5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPeve5.ResumeLayout(False)
        Me.pnPeve5.PerformLayout()
        CType(Me.edTb_contrimba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrcauz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrivrfp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrcrrfp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrcrrfc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrriac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrriin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrribo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contromag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrabpa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrabat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_contrcas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage6.ResumeLayout(False)
        CType(Me.NtsPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsPanel1.ResumeLayout(False)
        Me.NtsPanel1.PerformLayout()
        CType(Me.edTb_tipobfrko.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrkq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_tipobfrkx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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

#End Region

End Class
