Option Strict Off
Option Explicit On

Imports SytaVan.CLN__STD

Partial Public Class FRMVEPEVE
    Inherits FRM__CHIL
    'Dichiarazioni di Proprietà Entity


#Region "Codice Righe"
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        'Copia del Menu
        oMenu = Menu
        'Istanzio l'App
        oApp = oMenu.App
        'Recupero zoom aperto in modalità automatica
        oCallParams = Param
        'Ditta
        If Ditta <> "" Then
            ' An empty Ditta falls back to the application's company.
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""
        'Inizializzo
        InitializeComponent()
        'Forzo le sizi alle dimensioni del file visuale
        Me.MinimumSize = Me.Size


        'Istanzio l'Entity
        Dim strErr As String = ""
        Dim oEn As Object = Nothing
        ' On failure the form is already built, but the error is shown and False returned.
        If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNVEPEVE", "BEVEPEVE", oEn, strErr, False, "", "") Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128050437330625000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strErr & "|"))
            Return False
        End If
        ' Late-bound assignment, which Option Strict Off permits.
        oClePeve = oEn

        'faccio l'init dell'entity
        bRemoting = Menu.Remoting("BNVEPEVE", strRemoteServer, strRemotePort)
        ' The handler is attached before Init, so any event raised during Init already reaches
        ' GestisciEventiEntity.
        AddHandler oClePeve.RemoteEvent, AddressOf GestisciEventiEntity

        If Not oClePeve.Init(oApp, NTSScript, oMenu.oCleComm, "", bRemoting, strRemoteServer, strRemotePort) Then
            Return False
        End If

        Return True
    End Function
#End Region
End Class
