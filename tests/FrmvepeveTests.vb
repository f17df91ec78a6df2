''' <summary>The jobs of FRMVEPEVE, opened through the menu as the start opens it.</summary>
Public Class FrmvepeveTests

    <Fact>
    Public Sub OpensWithItsPagesAndToolbar()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE")
        Assert.Equal("PERSONALIZZAZIONE VENDITE", frm.Text)
        ' The page count is read through Ctl, because FRM__CHIL does not expose the pages as a
        ' field. Six pages are expected here, against five in FRMVEPEVE_F.
        Assert.Equal(6, Ctl(Of TabControl)(frm, "tabPeve").TabPages.Count)
        ' Toolbar items with empty text are dropped, so only the items that have captions are
        ' compared, in toolbar order.
        Dim aCaptions = frm.Controls.OfType(Of ToolStrip).Single.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).Where(Function(s) s <> "")
        Assert.Equal({"Salva", "Ripristina", "Zoom", "Strumenti", "Guida", "Esci"}, aCaptions)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ShowsStoredSettingsAndTheirDescriptions()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE")
        Assert.Equal("1", Ctl(Of NTSTextBox)(frm, "edTb_cauemft").Text)
        Assert.Equal("Fattura emessa", Ctl(Of Label)(frm, "lbXx_cauemft").Text)
        Assert.Equal("Cassa", Ctl(Of Label)(frm, "lbXx_concas").Text)
        Assert.Equal("Cliente privato", Ctl(Of Label)(frm, "lbXx_conclpriv").Text)
        ' Code 0 has no description, so the label next to it stays empty.
        Assert.Equal("0", Ctl(Of NTSTextBox)(frm, "edTb_caucorr").Text)
        Assert.Equal("", Ctl(Of Label)(frm, "lbXx_caucorr").Text)
        Assert.Equal("17/09/2011", Ctl(Of NTSTextBox)(frm, "edTb_datfinivainc2").Text)
        Assert.True(Ctl(Of CheckBox)(frm, "ckTb_vscorpo").Checked)
        Assert.False(Ctl(Of CheckBox)(frm, "ckTb_vdatora").Checked)
        Assert.Equal("Vettore", Ctl(Of ComboBox)(frm, "cbTb_vacurad").Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TypingACodeRefreshesItsDescription()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE")
        Digita(frm, "edTb_cauemft", "4")
        Assert.Equal("Incasso", Ctl(Of Label)(frm, "lbXx_cauemft").Text)
        ' An unknown code such as 99 blanks the description instead of leaving the one shown for
        ' 4.
        Digita(frm, "edTb_cauemft", "99")
        Assert.Equal("", Ctl(Of Label)(frm, "lbXx_cauemft").Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub SalvaWritesEveryKindOfEditor()
        Dim oApp As CLE__APP = NewApp()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE", oApp)
        ' Each editor gets the focus through Clicca before its value is set, the way a user would
        ' give it, so the form sees the change in its focused field.
        Digita(frm, "edTb_datfinivainc3", "31/12/2026")
        CType(Clicca(frm, "ckTb_vdatora"), CheckBox).Checked = True
        CType(Clicca(frm, "cbTb_vacurad"), ComboBox).SelectedValue = "D"
        Digita(frm, "edTb_cauemft", "2")
        ToolButton(frm, "tlbSalva").PerformClick()
        Assert.Equal("2", Salvato(oApp, "tb_cauemft"))
        ' The date is parsed back with CDate, so the check compares the date itself and not the
        ' text format it is stored in.
        Assert.Equal(New Date(2026, 12, 31), CDate(Salvato(oApp, "tb_datfinivainc3")))
        ' A checked box is stored as S.
        Assert.Equal("S", Salvato(oApp, "tb_vdatora"))
        Assert.Equal("D", Salvato(oApp, "tb_vacurad"))
        ' tb_caunoac was not edited, and saving keeps its stored 3.
        Assert.Equal("3", Salvato(oApp, "tb_caunoac"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub SalvaInsertsTheRowOfACompanyThatHasNone()
        Dim oApp As CLE__APP = NewApp()
        ' Company DEMO has no tabpeve row, so the editors open showing 0 and an empty date.
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE", oApp, "DEMO")
        Assert.Equal("0", Ctl(Of NTSTextBox)(frm, "edTb_cauemft").Text)
        Assert.Equal("", Ctl(Of NTSTextBox)(frm, "edTb_datfinivainc2").Text)
        Digita(frm, "edTb_cauemft", "1")
        ' The description is looked up in DEMO's own data, which gives Fattura DEMO in place of
        ' the Fattura emessa of PROVA.
        Assert.Equal("Fattura DEMO", Ctl(Of Label)(frm, "lbXx_cauemft").Text)
        ToolButton(frm, "tlbSalva").PerformClick()
        ' Salvato takes Rows(0), so it would throw if the save had not inserted a row for DEMO.
        Assert.Equal("1", Salvato(oApp, "tb_cauemft", "DEMO"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub RipristinaDropsUnsavedChangesAlsoAfterAFailedSave()
        Dim oApp As CLE__APP = NewApp()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE", oApp)
        CType(Clicca(frm, "ckTb_vscorpo"), CheckBox).Checked = False
        Digita(frm, "edTb_caunoac", "5")
        ' The save fails under the lock, and Answer closes the error window, so the edits to
        ' ckTb_vscorpo and edTb_caunoac stay on the form but are not stored.
        Bloccato(oApp, Sub() Answer(Sub() ToolButton(frm, "tlbSalva").PerformClick(), Sub(f) f.Close()))
        Digita(frm, "edTb_cauemft", "5")
        ' The edits made before the failed save are reverted along with the one made after it, and
        ' the description label is reverted too.
        ToolButton(frm, "tlbRipristina").PerformClick()
        Assert.Equal("3", Ctl(Of NTSTextBox)(frm, "edTb_caunoac").Text)
        Assert.Equal("1", Ctl(Of NTSTextBox)(frm, "edTb_cauemft").Text)
        Assert.Equal("Fattura emessa", Ctl(Of Label)(frm, "lbXx_cauemft").Text)
        Assert.True(Ctl(Of CheckBox)(frm, "ckTb_vscorpo").Checked)
        ToolButton(frm, "tlbSalva").PerformClick()
        Assert.Equal("1", Salvato(oApp, "tb_cauemft"))
        ' Saving after the revert stores the checkbox as S again, which shows it was reset to
        ' checked.
        Assert.Equal("S", Salvato(oApp, "tb_vscorpo"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub EsciSavesAndCloses()
        Dim oApp As CLE__APP = NewApp()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE", oApp)
        Digita(frm, "edTb_cauemft", "6")
        ToolButton(frm, "tlbEsci").PerformClick()
        ' A disposed form proves that Esci closed it after saving 6.
        Assert.True(frm.IsDisposed)
        Assert.Equal("6", Salvato(oApp, "tb_cauemft"))
    End Sub

    <Fact>
    Public Sub EsciStaysOpenWhenTheDatabaseRefusesTheSave()
        Dim oApp As CLE__APP = NewApp()
        Dim frm As FRM__CHIL = Apri("FRMVEPEVE", oApp)
        Digita(frm, "edTb_cauemft", "6")
        Dim strShown As String
        ' strShown is assigned inside the lambda, and it stays Nothing if no window opened while
        ' the lock was held.
        Bloccato(oApp, Sub() strShown = Answer(Sub() ToolButton(frm, "tlbEsci").PerformClick(), Sub(f) f.Close()))
        Assert.NotNull(strShown)
        Assert.False(frm.IsDisposed)
        ' After the refused save the form keeps the typed 6 while the database still holds 1, so
        ' the user's edit is not lost.
        Assert.Equal("6", Ctl(Of NTSTextBox)(frm, "edTb_cauemft").Text)
        Assert.Equal("1", Salvato(oApp, "tb_cauemft"))
        frm.Close()
    End Sub

End Class
