''' <summary>The jobs of the older window FRMVEPEVE_F, opened through the menu as the start opens it.</summary>
Public Class FrmvepeveFTests

    <Fact>
    Public Sub ShowsStoredSettingsOnItsFields()
        ' Apri returns FRM__CHIL, and the cast to FRMVEPEVE_F lets the test read its fields
        ' directly instead of looking them up by name.
        Dim frm As FRMVEPEVE_F = Apri("FRMVEPEVE_F")
        Assert.Equal(5, frm.tabPeve.TabPages.Count)
        Assert.Equal("1", frm.edTb_cauemft.Text)
        Assert.Equal("Fattura emessa", frm.lbXx_cauemft.Text)
        Assert.Equal("Cliente privato", frm.lbXx_conclpriv.Text)
        Assert.Equal("17/09/2011", frm.edTb_datfinivainc2.Text)
        Assert.True(frm.ckTb_vscorpo.Checked)
        Assert.Equal("Vettore", frm.cbTb_vacurad.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub F9SavesAndF8DropsUnsavedChanges()
        Dim oApp As CLE__APP = NewApp()
        Dim frm As FRMVEPEVE_F = Apri("FRMVEPEVE_F", oApp)
        Digita(frm, "edTb_caunoac", "6")
        ' Premi clicks edTb_cauemft and presses F8 through xdotool, so the edit of edTb_caunoac is
        ' dropped and the stored 3 shows again in place of 6.
        Premi(frm, "edTb_cauemft", "F8")
        Assert.Equal("3", frm.edTb_caunoac.Text)
        Digita(frm, "edTb_cauemft", "2")
        Premi(frm, "edTb_cauemft", "F9")
        ' Salvato reads the value back from the database, so this passes only if F9 really wrote
        ' the row.
        Assert.Equal("2", Salvato(oApp, "tb_cauemft"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ZoomOpensTheListOfTheFocusedField()
        Dim frm As FRMVEPEVE_F = Apri("FRMVEPEVE_F")
        Dim strCodes As String = Nothing
        ' F5 opens a modal zoom, so the key press runs inside Answer, which reads the listed codes
        ' and picks 1002 while the list is open.
        Answer(Sub() Premi(frm, "edTb_conclpriv", "F5"), Sub(f)
                                                            strCodes = CodiciInZoom(f)
                                                            ScegliInZoom(f, "1002")
                                                        End Sub)
        ' The star marks the code that was selected when the list opened, here 1001.
        Assert.Equal("1001* 1002", strCodes)
        Assert.Equal("Rossi Srl", frm.lbXx_conclpriv.Text)
        strCodes = ZoomScegli(frm, "edTb_iva15", "22")
        Assert.Equal("10 15* 22", strCodes)
        Assert.Equal("Aliquota 22%", frm.lbXx_iva15.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub GuidaOpensTheHelpOfTheWindow()
        Dim frm As FRMVEPEVE_F = Apri("FRMVEPEVE_F")
        Clicca(frm, "edTb_cauemft")
        ToolButton(frm, "tlbGuida").PerformClick()
        ' Single fails when no help window is open or more than one is, so the help is closed
        ' before the test ends.
        Dim frmHelp As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = "FRM__HELP")
        Assert.Contains("FRMVEPEVE_F", frmHelp.Text)
        Assert.Equal("1", frm.edTb_cauemft.Text)
        frmHelp.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub EsciStaysOpenWhenSavingFailsAndClosesOnceSaved()
        Dim oApp As CLE__APP = NewApp()
        Dim frm As FRMVEPEVE_F = Apri("FRMVEPEVE_F", oApp)
        Digita(frm, "edTb_cauemft", "6")
        ' Bloccato holds an exclusive lock from a second connection, so the save made by Esci
        ' fails. A non-null result shows that an error window appeared, and closing that window
        ' leaves the form open with 1 still stored.
        Bloccato(oApp, Sub() Assert.NotNull(Answer(Sub() ToolButton(frm, "tlbEsci").PerformClick(), Sub(f) f.Close())))
        Assert.False(frm.IsDisposed)
        Assert.Equal("1", Salvato(oApp, "tb_cauemft"))
        ' The lock ends with Bloccato, so the same button now saves 6 and disposes the form.
        ToolButton(frm, "tlbEsci").PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal("6", Salvato(oApp, "tb_cauemft"))
    End Sub

End Class
