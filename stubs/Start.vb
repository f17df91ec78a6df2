' STAND-IN example program: does the application menu's part. It sets up the application and menu
' stand-ins for a company and opens the child form named on its command line (default FRMVEPEVE).
' Usage: Stubs.exe [FORM] [COMPANY]
Imports System.Windows.Forms
Imports SytaVan

Module Start

    <STAThread>
    Sub Main(ByVal args() As String)
        Dim oApp As New CLE__APP With {.Ditta = If(args.Length > 1, args(1), "PROVA")}
        Dim oMenu As New CLE__MENU(oApp)
        Dim frm As Form = oMenu.RunChild("SytaVan", If(args.Length > 0, args(0), "FRMVEPEVE"), "", oApp.Ditta, "", "BNVEPEVE", New CLE__CLDP, "", True, True)
        If frm IsNot Nothing Then Application.Run(frm)
    End Sub

End Module
