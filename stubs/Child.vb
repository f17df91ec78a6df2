' STAND-IN for the application framework's child form base (FRM__CHIL): entity creation, data
' binding of the editors, zooms, toolbar keys and help.
Imports System.Drawing
Imports System.Windows.Forms

Namespace SytaVan

    ''' <summary>Base of the child forms that the menu opens.</summary>
    Public Class FRM__CHIL
        Inherits Form

        Public oMenu As CLE__MENU
        Public oApp As CLE__APP
        Public DittaCorrente As String = ""
        Public GctlTipoDoc As String = ""
        Public bRemoting As Boolean
        Public strRemoteServer As String = ""
        Public strRemotePort As String = ""
        ''' <summary>The form's script; no scripts exist here.</summary>
        Public NTSScript As Object
        ''' <summary>The code a zoom starts on and, afterwards, the code chosen.</summary>
        Public strIn As String = ""
        Public dttSmartArt As New DataTable
        Public frmPopup As New NTSFormArea
        Public frmAuto As New NTSFormArea
        ''' <summary>The bar managers of the form, whose item shortcuts the form handles.</summary>
        Friend ReadOnly NTSBarManagers As New List(Of DevExpress.XtraBars.BarManager)

        ''' <summary>
        ''' Creates the entity of dll strEntDll (BExxxx: class CLExxxx) from the program's dll strDll.
        ''' Returns False with the reason in strErr when it cannot.
        ''' </summary>
        Public Function NTSIstanziaDll(ByVal strServerDir As String, ByVal strNetDir As String, ByVal strDll As String, ByVal strEntDll As String, ByRef oEntity As Object, ByRef strErr As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
            Try
                oEntity = Activator.CreateInstance(Type.GetType("SytaVan.CL" & strEntDll.Substring(1) & ", " & strDll, True))
                Return True
            Catch ex As Exception
                strErr = ex.Message
                Return False
            End Try
        End Function

        ''' <summary>Shows the message an entity sends.</summary>
        Public Overridable Sub GestisciEventiEntity(ByVal sender As Object, ByVal e As NTSEventArgs)
            oApp.MsgBoxErr(e.strMsg)
        End Sub

        Public Sub InitControlsBeginEndInit(ByVal oForm As Form, ByVal bEnd As Boolean)
            If bEnd Then oForm.ResumeLayout() Else oForm.SuspendLayout()
        End Sub

        ''' <summary>Runs the script of the form for an event; no scripts exist here.</summary>
        Public Function NTSScriptExec(ByVal strEvent As String, ByVal oForm As Form, ByVal oParams As Object) As Object
            Return Nothing
        End Function

        ''' <summary>
        ''' Binds each editor under oParent to the column of oSource named after it (edTb_X, ckTb_X,
        ''' cbTb_X: tb_X) and sets its NTSDbField. An edit reaches the row when the field is left.
        ''' </summary>
        Public Sub NTSFormAddDataBinding(ByVal oSource As BindingSource, ByVal oParent As Control)
            Dim dtt As DataTable = CType(oSource.List, DataView).Table
            For Each ctl As Control In oParent.Controls
                NTSFormAddDataBinding(oSource, ctl)
                Dim strColumn As String = "tb_" & Mid(ctl.Name, 6)
                If Not {"edTb_", "ckTb_", "cbTb_"}.Contains(Strings.Left(ctl.Name, 5)) OrElse Not dtt.Columns.Contains(strColumn) Then Continue For
                Dim oBinding As Binding
                If TypeOf ctl Is NTSCheckBox Then
                    Dim ck As NTSCheckBox = CType(ctl, NTSCheckBox)
                    oBinding = New Binding("Checked", oSource, strColumn, True)
                    AddHandler oBinding.Format, Sub(s, e) e.Value = (e.Value.ToString = ck.NTSCheckValue)
                    AddHandler oBinding.Parse, Sub(s, e) e.Value = If(CBool(e.Value), ck.NTSCheckValue, ck.NTSUnCheckValue)
                ElseIf TypeOf ctl Is NTSComboBox Then
                    oBinding = New Binding("SelectedValue", oSource, strColumn, True)
                Else
                    Dim oType As Type = dtt.Columns(strColumn).DataType
                    oBinding = New Binding("Text", oSource, strColumn, True)
                    AddHandler oBinding.Format, Sub(s, e) If TypeOf e.Value Is Date Then e.Value = CDate(e.Value).ToString("dd/MM/yyyy")
                    AddHandler oBinding.Parse, Sub(s, e) e.Value = ParseValue(e.Value.ToString, oType, CType(oSource.Current, DataRowView)(strColumn))
                End If
                ctl.DataBindings.Add(oBinding)
                CObj(ctl).NTSDbField = dtt.TableName & "." & strColumn
            Next
        End Sub

        ''' <summary>
        ''' Stands in for ContainerControl.Validate, which Mono lacks: the focused editor writes its
        ''' value to the column it is bound to.
        ''' </summary>
        Public Shadows Function Validate() As Boolean
            Dim ctl As Control = FindFocused(Me)
            If ctl IsNot Nothing Then
                For Each oBinding As Binding In ctl.DataBindings
                    oBinding.WriteValue()
                Next
            End If
            Return True
        End Function

        ''' <summary>The value of an editor's text for a column of type oType: DBNull when empty, oOld when not valid.</summary>
        Private Shared Function ParseValue(ByVal strText As String, ByVal oType As Type, ByVal oOld As Object) As Object
            Dim dValue As Date, lValue As Long
            If strText = "" Then Return DBNull.Value
            If oType Is GetType(Date) Then Return If(Date.TryParseExact(strText, "dd/MM/yyyy", Nothing, Globalization.DateTimeStyles.None, dValue), dValue, oOld)
            If oType Is GetType(Long) Then Return If(Long.TryParse(strText, lValue), lValue, oOld)
            Return strText
        End Function

        ''' <summary>The zoom starts on strIn, which each caller sets to the same text.</summary>
        Public Sub SetFastZoom(ByVal strText As String, ByVal oPatb As CLE__PATB)
        End Sub

        ''' <summary>
        ''' Opens the list of zoom strZoom for company strDitta, filtered as oPatb says, on the code in
        ''' strIn; the code chosen goes into strIn, a cancelled zoom leaves it as it was.
        ''' </summary>
        Public Sub ZoomStrIn(ByVal strZoom As String, ByVal strDitta As String, ByVal oPatb As CLE__PATB)
            Dim strTable As String = NTSTabelle.Zooms(strZoom)
            Dim bConti As Boolean = (strTable = "anagra")
            Dim dttRows As DataTable = NTSTabelle.Lista(oApp, strTable, strDitta, If(bConti, oPatb.strTipo, ""), If(bConti, oPatb.strCodPdc, ""))
            Dim strCode As String = FRM__ZOOM.Scegli(Me, strZoom, dttRows, strIn)
            If strCode IsNot Nothing Then strIn = strCode
        End Sub

        ''' <summary>Opens the list of the table of the focused editor and writes the choice into it.</summary>
        Public Sub NTSCallStandardZoom()
            Dim ed As NTSTextBox = TryCast(FindFocused(Me), NTSTextBox)
            If ed Is Nothing OrElse Not NTSTabelle.Tabelle.ContainsKey(ed.NTSTabe) Then Return
            Dim aTabe() As String = NTSTabelle.Tabelle(ed.NTSTabe)
            Dim strCode As String = FRM__ZOOM.Scegli(Me, ed.NTSCaption, NTSTabelle.Lista(oApp, aTabe(0), DittaCorrente, aTabe(1), ""), ed.Text)
            If strCode IsNot Nothing Then ed.NTSTextDB = strCode
        End Sub

        Private Shared Function FindFocused(ByVal oParent As Control) As Control
            For Each ctl As Control In oParent.Controls
                If ctl.Focused Then Return ctl
                Dim ctlFocused As Control = FindFocused(ctl)
                If ctlFocused IsNot Nothing Then Return ctlFocused
            Next
            Return Nothing
        End Function

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            Return NTSProcessKey(keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>Clicks the toolbar item whose shortcut is keyData, or opens the help on F1.</summary>
        Friend Function NTSProcessKey(ByVal keyData As Keys) As Boolean
            For Each oManager As DevExpress.XtraBars.BarManager In NTSBarManagers
                For Each oItem As DevExpress.XtraBars.BarItem In oManager.Items
                    If oItem.ItemShortcut IsNot Nothing AndAlso oItem.ItemShortcut.Key = keyData Then
                        oItem.PerformClick()
                        Return True
                    End If
                Next
            Next
            If keyData <> Keys.F1 Then Return False
            ' No help files exist here: the help window names the form it is for.
            Dim frmHelp As New Form With {.Name = "FRM__HELP", .Text = "Guida - " & Text & " (" & Name & ")", .ClientSize = New Size(400, 100)}
            frmHelp.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = Text & vbCrLf & Name})
            frmHelp.Show(Me)
            Return True
        End Function
    End Class

End Namespace
