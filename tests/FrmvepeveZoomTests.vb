''' <summary>Zoom, keys, help and Tipi B/F of FRMVEPEVE, opened through the menu as the start opens it.</summary>
Public Class FrmvepeveZoomTests

    <Fact>
    Public Sub ZoomOnACausaleWritesTheChosenCode()
        ' Declaring the form as FRMVEPEVE gives direct access to its editors and to dsPeve.
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE")
        Dim strCodes As String = ZoomScegli(frm, "edTb_cauemft", "4")
        ' The list holds codes 1 to 6, and the stored code 1 is selected when it opens.
        Assert.Equal("1* 2 3 4 5 6", strCodes)
        Assert.Equal("4", frm.edTb_cauemft.Text)
        Assert.Equal("Incasso", frm.lbXx_cauemft.Text)
        ' The chosen code also reaches the TABPEVE row of dsPeve, which is the row a later save
        ' would use.
        Assert.Equal(4, CInt(frm.dsPeve.Tables("TABPEVE").Rows(0)("tb_cauemft")))
        frm.Close()
    End Sub

    <Fact>
    Public Sub AccountZoomsListTheAccountsOfTheirTypeAndChart()
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE")
        Dim strAccounts As String = ZoomScegli(frm, "edTb_concas", "4010001")
        Dim strCustomers As String = ZoomScegli(frm, "edTb_conclpriv", "1002")
        Assert.Equal("1010001* 4010001 4020001 5010001", strAccounts)
        Assert.Equal("1001* 1002", strCustomers)
        Assert.Equal("Abbuoni attivi", frm.lbXx_concas.Text)
        Assert.Equal("Rossi Srl", frm.lbXx_conclpriv.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub CancelledZoomLeavesTheField()
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE")
        Clicca(frm, "edTb_cauemft")
        Answer(Sub() ToolButton(frm, "tlbZoom").PerformClick(), Sub(f)
                                                                  ' Item 3 is the fourth code, 4. It is selected and
                                                                  ' then cancelled, so neither the editor nor the row
                                                                  ' may change.
                                                                  CType(f, FRM__ZOOM).lvLista.Items(3).Selected = True
                                                                  CType(f, FRM__ZOOM).cmdAnnulla.PerformClick()
                                                              End Sub)
        Assert.Equal("1", frm.edTb_cauemft.Text)
        Assert.Equal(1, CInt(frm.dsPeve.Tables("TABPEVE").Rows(0)("tb_cauemft")))
        frm.Close()
    End Sub

    <Fact>
    Public Sub StandardZoomListsTheTableOfTheEditor()
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE")
        Dim strCodes As String = ZoomScegli(frm, "edTb_ivainc2", "10")
        ' Here the preselected entry is 22, and choosing 10 changes the editor, its label and the
        ' row together.
        Assert.Equal("10 15 22*", strCodes)
        Assert.Equal("10", frm.edTb_ivainc2.Text)
        Assert.Equal("Aliquota 10%", frm.lbXx_ivainc2.Text)
        Assert.Equal(10, CInt(frm.dsPeve.Tables("TABPEVE").Rows(0)("tb_ivainc2")))
        Clicca(frm, "edTb_datfinivainc2")
        ' The date editor has no list, so Zoom opens no modal window and Answer returns Nothing.
        Assert.Null(Answer(Sub() ToolButton(frm, "tlbZoom").PerformClick(), Sub(f) f.Close()))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ZoomWithoutCompanyRegistryReportsTheErrorAndOpensNoList()
        Dim oApp As CLE__APP = NewApp()
        ' Company NESSUNA is opened; the assertions expect its editors to show 0, and they expect
        ' the zoom to fail.
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE", oApp, "NESSUNA")
        Clicca(frm, "edTb_cauemft")
        Dim strShown As String = Answer(Sub() ToolButton(frm, "tlbZoom").PerformClick(), Sub(f) f.Close())
        ' The window that is shown is an error naming FRMVEPEVE, not a code list, which would
        ' contain Codice.
        Assert.DoesNotContain("Codice", strShown)
        Assert.Contains("FRMVEPEVE", strShown)
        ' The same error must also reach the log file of oApp.
        Assert.Contains("FRMVEPEVE", IO.File.ReadAllText(oApp.ErrorLogFile))
        Assert.Equal("0", frm.edTb_cauemft.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TipiBFAsksTheMenuForFrmverkbf()
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE")
        Dim oStrumenti As ToolStripDropDownItem = CType(ToolButton(frm, "tlbStrumenti"), ToolStripDropDownItem)
        ' The Strumenti drop-down is opened first, the way a user would open it, before its
        ' tlbTipiBF entry is clicked.
        oStrumenti.ShowDropDown()
        Dim strShown As String = Answer(Sub() oStrumenti.DropDownItems("tlbTipiBF").PerformClick(), Sub(f) f.Close())
        ' The window that opens reports which form the menu was asked for, the library that holds
        ' it, and the company.
        Assert.Contains("FRMVERKBF (dll BNVERKBF) for company PROVA", strShown)
        frm.Close()
    End Sub

    <Fact>
    Public Sub GuidaOpensTheHelpOfTheWindowAndTypesNothing()
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE")
        Clicca(frm, "edTb_cauemft")
        ToolButton(frm, "tlbGuida").PerformClick()
        Dim frmHelp As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = "FRM__HELP")
        Assert.Contains("PERSONALIZZAZIONE VENDITE", frmHelp.Text)
        Assert.Contains("FRMVEPEVE", frmHelp.Text)
        Assert.Equal("1", frm.edTb_cauemft.Text)
        frmHelp.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub ToolbarKeysRunTheirItems()
        Dim oApp As CLE__APP = NewApp()
        Dim frm As FRMVEPEVE = Apri("FRMVEPEVE", oApp)
        ' The same keys are checked on this window as on FRMVEPEVE_F, and F5, ctrl+t and F1 are
        ' added.
        Digita(frm, "edTb_caunoac", "6")
        Premi(frm, "edTb_cauemft", "F8")
        Assert.Equal("3", frm.edTb_caunoac.Text)
        Digita(frm, "edTb_cauemft", "2")
        Premi(frm, "edTb_cauemft", "F9")
        Assert.Equal("2", Salvato(oApp, "tb_cauemft"))
        ' F5 and ctrl+t open modal windows, so they run inside Answer. Premi also keeps the
        ' message loop running for 500 ms, which lets each key take effect.
        Answer(Sub() Premi(frm, "edTb_cauemft", "F5"), Sub(f) ScegliInZoom(f, "3"))
        Assert.Equal("3", frm.edTb_cauemft.Text)
        Assert.Contains("FRMVERKBF", Answer(Sub() Premi(frm, "edTb_cauemft", "ctrl+t"), Sub(f) f.Close()))
        ' F1 opens the help without a modal wait, so the help window is looked up afterwards, and
        ' the editor must still show the 3 chosen earlier.
        Premi(frm, "edTb_cauemft", "F1")
        Dim frmHelp As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = "FRM__HELP")
        Assert.Equal("3", frm.edTb_cauemft.Text)
        frmHelp.Close()
        frm.Close()
    End Sub

End Class
