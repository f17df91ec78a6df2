Imports SytaVan.CLN__STD
Imports SytaVan.CLS__LOGIN
Imports SytaVan.CLS__CONFIG
Imports SytaVan.CLN_SQL
Imports SytaVan.CLN__MENU
Imports SytaVan.CLN_LINK_MANAGER

Partial Public Class FRMVEPEVE
    Inherits FRM__CHIL

#Region "Menu"

#Region "Altri Tools"

    Public Overridable Sub tlbTipiBF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbTipiBF.ItemClick
        Dim oCLE As CLE__CLDP = Nothing
        Try
            oCLE = New CLE__CLDP
            ' Opens document type setup for the current company.
            oMenu.RunChild("SytaVan", "FRMVERKBF", "", DittaCorrente, "", "BNVERKBF", oCLE, "", True, True)
        Catch Err As Exception
            Dim sError As String
            sError = GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Simulates F1 so help opens through normal key handling; SendWait blocks until it is
        ' processed.
        SendKeys.SendWait("{F1}")
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        ' Stops here when Salva fails, so the window stays open with its pending changes.
        If Not Salva() Then Exit Sub
        Me.Close()
    End Sub

#End Region

#End Region 'Menu

End Class
