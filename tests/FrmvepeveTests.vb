Public Class FrmvepeveTests

    <Fact>
    Public Sub OpensWithItsPagesAndToolbar()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE")
        Try
            Assert.Equal("PERSONALIZZAZIONE VENDITE", frm.Text)
            Assert.Equal(6, Ctl(Of TabControl)(frm, "tabPeve").TabPages.Count)
            Dim aCaptions = frm.Controls.OfType(Of ToolStrip).Single.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).Where(Function(s) s <> "")
            Assert.Equal({"Salva", "Ripristina", "Zoom", "Strumenti", "Guida", "Esci"}, aCaptions)
            Dim ed As NTSTextBox = Ctl(Of NTSTextBox)(frm, "edTb_datfinivainc2")
            Assert.Equal("17/09/2011", ed.Text)
        Finally
            frm.Close()
        End Try
    End Sub

End Class
