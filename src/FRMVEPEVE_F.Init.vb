' Binds the form to the calling menu, its application and the call parameters, and picks the
' working company. It then builds the controls and fixes the minimum size to the designed size.
' Next it creates the BNVEPEVE entity, subscribes to its events and initializes it. Init returns
' False if creating the entity or its own Init fails.
Partial Public Class FRMVEPEVE_F
    Inherits FRM__CHIL
    ' Parametri ricevuti

    Public WithEvents lbTb_ivainc3 As SytaVan.NTSLabel
    Public WithEvents lbXx_ivainc3 As SytaVan.NTSLabel
    Public WithEvents edTb_ivainc3 As SytaVan.NTSTextBoxNum
    Public WithEvents edTb_datfinivainc2 As SytaVan.NTSTextBoxData
    Public WithEvents lbXx_ivainc2 As SytaVan.NTSLabel
    Public WithEvents edTb_ivainc2 As SytaVan.NTSTextBoxNum
    Public WithEvents lbTb_ivainc2 As SytaVan.NTSLabel
    Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager

    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        'INIZIALIZZAZIONI STANDARD
        oMenu = Menu

        oApp = oMenu.App

        oCallParams = Param

        ' An empty Ditta falls back to the application's company, so the current company is never
        ' set to an empty string.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""


        'AGGIUNTA DI TUTTI I CONTROLLI NELLA COLLECTION
        InitializeComponent()


        ' Imposto  le dimensioni della form prima di isatanziare le dll
        Me.MinimumSize = Me.Size


        ' Apro le dlls
        Dim strErr As String = ""
        Dim oTmp As Object = Nothing
        ' On failure strErr carries the reason shown in the message; on success oTmp holds the
        ' created entity.
        If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNVEPEVE", "BEVEPEVE", oTmp, strErr, False, "", "") Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128050437330625000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strErr & "|"))
            Return False
        End If
        ' DirectCast throws if the created object is not a CLEVEPEVE.
        oClePeve = DirectCast(oTmp, CLEVEPEVE)

        ' ###########################################################################################################
        ' Gestione oggetti in remoto
        ' ###########################################################################################################
        bRemoting = Menu.Remoting("BNVEPEVE", strRemoteServer, strRemotePort)
        ' ###########################################################################################################

        ' Gestione eventi provenienti dalle dlls
        AddHandler oClePeve.RemoteEvent, AddressOf GestisciEventiEntity

        ' The handler is attached before this call, so events the entity raises during its Init
        ' already reach GestisciEventiEntity.
        If Not oClePeve.Init(oApp, NTSScript, oMenu.oCleComm, "", bRemoting, strRemoteServer, strRemotePort) Then Return False

        Return True
    End Function

End Class
