' Event handlers for a form that edits rows of the TABPEVE table. On load, oClePeve fills dsPeve,
' and dcPeve binds that table to the form's controls. Salva pushes pending edits into dsPeve
' before oClePeve writes them. Ripristina discards unsaved edits, and Esci closes the form only
' after a successful save.
Imports SytaVan.CLN__STD

Partial Public Class FRMVEPEVE
    Inherits FRM__CHIL

#Region "Caricamento e salvataggio"

    Public Overridable Sub FRMVEPEVE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            InitControls()
            oClePeve.Apri(DittaCorrente, dsPeve)
            ' The combo stores the "cod" column as its value and shows "descr".
            cbTb_vacurad.DataSource = oClePeve.ListaVacurad()
            cbTb_vacurad.ValueMember = "cod"
            cbTb_vacurad.DisplayMember = "descr"
            dcPeve.DataSource = dsPeve.Tables("TABPEVE")
            NTSFormAddDataBinding(dcPeve, Me)
        Catch Err As Exception
            GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' Ends the edit in progress and writes the settings; False when they could not be written.
    Public Overridable Function Salva() As Boolean
        ' Validate and EndEdit commit the value still being typed into the bound row, so
        ' oClePeve.Salva sees it.
        Me.Validate()
        dcPeve.EndEdit()
        Return oClePeve.Salva()
    End Function

#End Region

#Region "Menu"

#Region "Altri Tools"

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            ' The returned result is ignored here; only exceptions reach the user.
            Salva()
        Catch Err As Exception
            GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Try
            ' Drops the changes not yet saved and shows the stored values again.
            dcPeve.CancelEdit()
            ' RejectChanges restores the original values of the whole dataset.
            ' ResetBindings(False) then redraws the controls, since only values changed, not the
            ' table's structure.
            dsPeve.RejectChanges()
            dcPeve.ResetBindings(False)
        Catch Err As Exception
            GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbTipiBF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbTipiBF.ItemClick
        Dim oCLE As CLE__CLDP = Nothing
        Try
            oCLE = New CLE__CLDP
            oMenu.RunChild("SytaVan", "FRMVERKBF", "", DittaCorrente, "", "BNVERKBF", oCLE, "", True, True)
        Catch Err As Exception
            GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Simulates the F1 key so help opens through the form's normal F1 handling.
        SendKeys.SendWait("{F1}")
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        ' If saving fails the form stays open and the edits are kept; an exception from Salva is
        ' not caught here.
        If Not Salva() Then Exit Sub
        Me.Close()
    End Sub

#End Region

#End Region 'Menu

End Class
