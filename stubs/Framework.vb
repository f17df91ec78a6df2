' STAND-IN for the application framework and menu that host the child forms (namespace SytaVan):
' the application (CLE__APP, with the company database in a SQLite file), the menu (CLE__MENU), the
' child form base (FRM__CHIL), the entity base (CLE__BASN), the module CLN__STD and the parameter
' classes, with the members the forms call.
Imports System.Drawing
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

Namespace SytaVan

    ''' <summary>The parameters a form passes to the menu when it opens another child.</summary>
    Public Class CLE__CLDP
    End Class

    ''' <summary>Controls shared between child forms.</summary>
    Public Class CLE__EVNT
    End Class

    ''' <summary>Filters of a zoom: chart of accounts, year, account type.</summary>
    Public Class CLE__PATB
        Public strCodPdc As String = ""
        Public nEscomp As Integer
        Public bVisGriglia As Boolean
        Public strTipo As String = ""
        Public bTipoProposto As Boolean
    End Class

    ''' <summary>A message that an entity sends to its form.</summary>
    Public Class NTSEventArgs
        Inherits EventArgs

        Public strMsg As String

        Public Sub New(ByVal strMsg As String)
            Me.strMsg = strMsg
        End Sub
    End Class

    ''' <summary>An area of the form with its own appearance.</summary>
    Public Class NTSFormArea
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
    End Class

    Public Module CLN__STD

        ''' <summary>The integer value of o; 0 for Nothing, DBNull or text that is no number.</summary>
        Public Function NTSCInt(ByVal o As Object) As Integer
            If o Is Nothing OrElse IsDBNull(o) Then Return 0
            Return CInt(Val(o.ToString))
        End Function

        ''' <summary>
        ''' Writes the error (time, form, message, stack) to the error log and, when bShow is True, shows
        ''' it. Returns the message.
        ''' </summary>
        Public Function GestError(ByVal ex As Exception, ByVal oForm As Object, ByVal strNote As String, ByVal strInfoError As String, ByVal strLogFile As String, ByVal bShow As Boolean) As String
            Dim strForm As String = If(oForm Is Nothing, "", oForm.GetType.Name)
            IO.File.AppendAllText(strLogFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & strForm & " " & strInfoError & " " & strNote & vbLf & ex.ToString & vbLf)
            If bShow Then MessageBox.Show(ex.Message, strForm, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ex.Message
        End Function

    End Module

    ''' <summary>
    ''' The application: its folders, company, error log, messages and the company database, a SQLite
    ''' file (DbFile) made when missing from the *.sql scripts beside the program, host.sql last.
    ''' </summary>
    Public Class CLE__APP
        Private Shared ReadOnly strBaseDir As String = AppDomain.CurrentDomain.BaseDirectory

        Public Property Ditta As String = ""
        Public Property ServerDir As String = strBaseDir
        Public Property NetDir As String = strBaseDir
        Public Property ChildImageDir As String = IO.Path.Combine(strBaseDir, "Images")
        Public Property ErrorLogFile As String = IO.Path.Combine(strBaseDir, "errors.log")
        Public Property InfoError As String = ""
        Public Property DbFile As String = IO.Path.Combine(strBaseDir, "sytavan.db")

        ''' <summary>The text of a message or caption; parts between | are shown as they are.</summary>
        Public Function Tr(ByVal oForm As Object, ByVal lKey As Long, ByVal strText As String) As String
            Return strText.Replace("|", "")
        End Function

        Public Sub MsgBoxErr(ByVal strMsg As String)
            MessageBox.Show(strMsg, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        Private Function OpenDb() As SqliteConnection
            Dim bNew As Boolean = Not IO.File.Exists(DbFile)
            Dim oConn As New SqliteConnection("Data Source=" & DbFile & ";Default Timeout=3")
            oConn.Open()
            If bNew Then
                For Each strScript As String In IO.Directory.GetFiles(strBaseDir, "*.sql").OrderBy(Function(f) IO.Path.GetFileName(f) = "host.sql")
                    Using oCmd As New SqliteCommand(IO.File.ReadAllText(strScript), oConn)
                        oCmd.ExecuteNonQuery()
                    End Using
                Next
            End If
            Return oConn
        End Function

        Private Function NewCommand(ByVal oConn As SqliteConnection, ByVal strSql As String, ByVal aParams() As Object) As SqliteCommand
            Dim oCmd As New SqliteCommand(strSql, oConn)
            For Each oParam As Object In aParams
                oCmd.Parameters.Add(New SqliteParameter With {.Value = oParam})
            Next
            Return oCmd
        End Function

        ''' <summary>The rows of a query whose ? marks take aParams in order.</summary>
        Public Function GetTable(ByVal strSql As String, ByVal ParamArray aParams() As Object) As DataTable
            Dim dtt As New DataTable
            Using oConn As SqliteConnection = OpenDb(), oAdapter As New SqliteDataAdapter(NewCommand(oConn, strSql, aParams))
                oAdapter.Fill(dtt)
            End Using
            Return dtt
        End Function

        ''' <summary>Runs a statement whose ? marks take aParams in order; returns the rows changed.</summary>
        Public Function Execute(ByVal strSql As String, ByVal ParamArray aParams() As Object) As Integer
            Using oConn As SqliteConnection = OpenDb(), oCmd As SqliteCommand = NewCommand(oConn, strSql, aParams)
                Return oCmd.ExecuteNonQuery()
            End Using
        End Function
    End Class

    ''' <summary>The menu of the application: it opens the child forms.</summary>
    Public Class CLE__MENU
        Public Property App As CLE__APP
        Public Property oCleComm As Object

        Public Sub New(ByVal oApp As CLE__APP)
            App = oApp
        End Sub

        ''' <summary>No module runs on a remote server here.</summary>
        Public Function Remoting(ByVal strDll As String, ByRef strRemoteServer As String, ByRef strRemotePort As String) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Opens the child form strNamespace.strChild of dll strDll for company strDitta: creates it,
        ''' calls its Init and shows it. Returns the form, or Nothing when it cannot be opened.
        ''' </summary>
        Public Function RunChild(ByVal strNamespace As String, ByVal strChild As String, ByVal strPar1 As String, ByVal strDitta As String, ByVal strPar2 As String, ByVal strDll As String, ByVal oParam As CLE__CLDP, ByVal strPar3 As String, ByVal bPar1 As Boolean, ByVal bPar2 As Boolean) As Form
            Dim oType As Type = Type.GetType(strNamespace & "." & strChild & ", " & strDll)
            If oType Is Nothing Then
                App.MsgBoxErr("Form " & strChild & " (dll " & strDll & ") for company " & strDitta & " is not part of this program.")
                Return Nothing
            End If
            Dim frm As Object = Activator.CreateInstance(oType)
            If Not frm.Init(Me, oParam, strDitta) Then
                frm.Dispose()
                Return Nothing
            End If
            frm.Show()
            Return frm
        End Function
    End Class

    ''' <summary>Base of the entities, the classes that hold a form's data and rules.</summary>
    Public Class CLE__BASN
        Public oApp As CLE__APP

        Public Event RemoteEvent(ByVal sender As Object, ByVal e As NTSEventArgs)

        Public Overridable Function Init(ByVal App As CLE__APP, ByVal oScript As Object, ByVal oCleComm As Object, ByVal strPar As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
            oApp = App
            Return True
        End Function

        ''' <summary>Sends a message to the form that handles RemoteEvent.</summary>
        Protected Sub ThrowRemoteEvent(ByVal e As NTSEventArgs)
            RaiseEvent RemoteEvent(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' Stands in for SendKeys.SendWait, which under Mono types "p" for {F1}: {F1} goes to the key
    ''' handling of the child form that holds the focus, other keys to System.Windows.Forms.SendKeys.
    ''' </summary>
    Public Class SendKeys
        Public Shared Sub SendWait(ByVal strKeys As String)
            If strKeys <> "{F1}" Then
                System.Windows.Forms.SendKeys.SendWait(strKeys)
                Return
            End If
            Dim frm As FRM__CHIL = TryCast(Form.ActiveForm, FRM__CHIL)
            If frm Is Nothing Then frm = Application.OpenForms.OfType(Of FRM__CHIL).FirstOrDefault(Function(f) f.ContainsFocus)
            If frm IsNot Nothing Then frm.NTSProcessKey(Keys.F1)
        End Sub
    End Class

End Namespace
