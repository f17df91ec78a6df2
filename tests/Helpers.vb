Imports Mono.Data.Sqlite

''' <summary>Opens the forms as the menu does, on a database made from the shipped scripts, and answers modal windows as a user would.</summary>
Friend Module Helpers

    ''' <summary>An application on a new database in a temporary folder.</summary>
    Friend Function NewApp() As CLE__APP
        Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath, IO.Path.GetRandomFileName)
        IO.Directory.CreateDirectory(strDir)
        Return New CLE__APP With {.Ditta = "PROVA", .DbFile = IO.Path.Combine(strDir, "test.db"), .ErrorLogFile = IO.Path.Combine(strDir, "errors.log")}
    End Function

    ''' <summary>Opens child form strForm for a company through the menu, as the start does.</summary>
    Friend Function Apri(ByVal strForm As String, Optional ByVal oApp As CLE__APP = Nothing, Optional ByVal strDitta As String = "PROVA") As FRM__CHIL
        Dim oMenu As New CLE__MENU(If(oApp, NewApp()))
        Dim frm As FRM__CHIL = oMenu.RunChild("SytaVan", strForm, "", strDitta, "", "BNVEPEVE", New CLE__CLDP, "", True, True)
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>The control named strName in frm.</summary>
    Friend Function Ctl(Of T As Control)(ByVal frm As Form, ByVal strName As String) As T
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>Shows the page of control strName and gives it the focus, as a user's click does.</summary>
    Friend Function Clicca(ByVal frm As Form, ByVal strName As String) As Control
        Dim ctl As Control = frm.Controls.Find(strName, True)(0)
        Dim pag As Control = ctl
        While Not TypeOf pag Is TabPage
            pag = pag.Parent
        End While
        CType(pag.Parent, TabControl).SelectedTab = CType(pag, TabPage)
        ctl.Focus()
        Application.DoEvents()
        Assert.True(ctl.Focused, "focus " & strName)
        Return ctl
    End Function

    ''' <summary>Types strText into editor strName, as a user does once the field has the focus.</summary>
    Friend Sub Digita(ByVal frm As Form, ByVal strName As String, ByVal strText As String)
        Dim ed As Control = Clicca(frm, strName)
        ed.Text = strText
    End Sub

    ''' <summary>The stored value of column strColumn of a company's tabpeve row, as text.</summary>
    Friend Function Salvato(ByVal oApp As CLE__APP, ByVal strColumn As String, Optional ByVal strDitta As String = "PROVA") As String
        Return oApp.GetTable("SELECT " & strColumn & " FROM tabpeve WHERE codditt = ?", strDitta).Rows(0)(0).ToString
    End Function

    ''' <summary>
    ''' Clicks editor strName and presses strKeys (names of xdotool), as a user does, while the
    ''' program's message loop runs.
    ''' </summary>
    Friend Sub Premi(ByVal frm As Form, ByVal strName As String, ByVal strKeys As String)
        Dim pt As Drawing.Point = Clicca(frm, strName).PointToScreen(New Drawing.Point(5, 5))
        Process.Start("xdotool", "mousemove " & pt.X & " " & pt.Y & " click 1").WaitForExit()
        Process.Start("xdotool", "key " & strKeys).WaitForExit()
        Dim oLoop As New ApplicationContext
        Dim oTimer As New Timer With {.Interval = 500}
        AddHandler oTimer.Tick, Sub()
                                    oTimer.Stop()
                                    oLoop.ExitThread()
                                End Sub
        oTimer.Start()
        Application.Run(oLoop)
    End Sub

    ''' <summary>Chooses code strCode in an open zoom list and confirms with OK.</summary>
    Friend Sub ScegliInZoom(ByVal frmZoom As Form, ByVal strCode As String)
        Dim frm As FRM__ZOOM = CType(frmZoom, FRM__ZOOM)
        frm.lvLista.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = strCode).Selected = True
        frm.cmdOk.PerformClick()
    End Sub

    ''' <summary>Clicks editor strName, then Zoom, and chooses strCode in the list; returns the codes the list showed.</summary>
    Friend Function ZoomScegli(ByVal frm As Form, ByVal strName As String, ByVal strCode As String) As String
        Dim strCodes As String = Nothing
        Clicca(frm, strName)
        Answer(Sub() ToolButton(frm, "tlbZoom").PerformClick(), Sub(f)
                                                                  strCodes = CodiciInZoom(f)
                                                                  ScegliInZoom(f, strCode)
                                                              End Sub)
        Return strCodes
    End Function

    ''' <summary>The codes an open zoom list shows, the one selected marked with *.</summary>
    Friend Function CodiciInZoom(ByVal frmZoom As Form) As String
        Return String.Join(" ", CType(frmZoom, FRM__ZOOM).lvLista.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & If(i.Selected, "*", "")))
    End Function

    ''' <summary>Runs oAction while another connection holds the database locked for writing.</summary>
    Friend Sub Bloccato(ByVal oApp As CLE__APP, ByVal oAction As Action)
        Using oLock As New SqliteConnection("Data Source=" & oApp.DbFile)
            oLock.Open()
            Using oCmd As New SqliteCommand("BEGIN EXCLUSIVE", oLock)
                oCmd.ExecuteNonQuery()
            End Using
            oAction()
        End Using
    End Sub

    ''' <summary>The toolbar button (or menu entry) of item strName.</summary>
    Friend Function ToolButton(ByVal frm As Form, ByVal strName As String) As ToolStripItem
        Return frm.Controls.OfType(Of ToolStrip).Single.Items.Find(strName, True)(0)
    End Function

    ''' <summary>Runs oAction; when a modal window opens meanwhile, oAnswer answers it. Returns the window's caption and text.</summary>
    Friend Function Answer(ByVal oAction As Action, ByVal oAnswer As Action(Of Form)) As String
        Dim strSeen As String = Nothing
        Dim aBefore As Form() = Application.OpenForms.Cast(Of Form).ToArray
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick, Sub()
                                    Dim frmModal As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso Not aBefore.Contains(f))
                                    If frmModal Is Nothing Then Return
                                    oTimer.Stop()
                                    Dim oMessage As Reflection.FieldInfo = frmModal.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                    strSeen = frmModal.Text & "|" & String.Join("|", AllTexts(frmModal)) & "|" & oMessage?.GetValue(frmModal)
                                    oAnswer(frmModal)
                                End Sub
        oTimer.Start()
        oAction()
        oTimer.Stop()
        Return strSeen
    End Function

    Private Function AllTexts(ByVal oParent As Control) As IEnumerable(Of String)
        Return oParent.Controls.Cast(Of Control).SelectMany(Function(c) {c.Text}.Concat(AllTexts(c)))
    End Function

End Module
