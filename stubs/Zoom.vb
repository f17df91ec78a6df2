' STAND-IN for the application framework's zooms: the lookup tables of the table numbers and zoom
' names the forms use (host.sql holds them), and the modal list a zoom opens.
Imports System.Drawing
Imports System.Windows.Forms

Namespace SytaVan

    Friend Module NTSTabelle

        ''' <summary>Table number: lookup table and the account type it lists.</summary>
        Friend ReadOnly Tabelle As New Dictionary(Of Integer, String()) From {
            {86, {"tabcauc", ""}}, {110, {"tabciva", ""}}, {6, {"anagra", "S"}}, {4, {"anagra", "C"}},
            {283, {"tabtpbf", ""}}, {127, {"tabcove", ""}}, {128, {"tabcont", ""}}, {200, {"tabmaga", ""}},
            {87, {"tabcaum", ""}}, {193, {"tablist", ""}}}

        ''' <summary>Zoom name: lookup table. The zooms of accounts (anagra) filter by the type and chart that CLE__PATB gives.</summary>
        Friend ReadOnly Zooms As New Dictionary(Of String, String) From {
            {"ZOOMTABCAUC", "tabcauc"}, {"ZOOMANAGRAS", "anagra"}, {"ZOOMANAGRA", "anagra"}}

        ''' <summary>Codes and descriptions of a lookup table for a company, of one type, chart or code when given.</summary>
        Friend Function Lista(ByVal oApp As CLE__APP, ByVal strTable As String, ByVal strDitta As String, ByVal strTipo As String, ByVal strCodPdc As String, Optional ByVal strCodice As String = "") As DataTable
            Dim strSql As String = "SELECT codice, descr FROM " & strTable & " WHERE codditt = ?"
            Dim aParams As New List(Of Object) From {strDitta}
            Dim aFilters() As String = {"tipo", strTipo, "codpcon", strCodPdc, "codice", strCodice}
            For i As Integer = 0 To aFilters.Length - 1 Step 2
                If aFilters(i + 1) = "" Then Continue For
                strSql &= " AND " & aFilters(i) & " = ?"
                aParams.Add(aFilters(i + 1))
            Next
            Return oApp.GetTable(strSql & " ORDER BY codice", aParams.ToArray)
        End Function

    End Module

    ''' <summary>The modal list of a zoom: codes and descriptions; OK, Enter or a double-click choose.</summary>
    Public Class FRM__ZOOM
        Inherits Form

        Public ReadOnly lvLista As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False}
        Public ReadOnly cmdOk As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
        Public ReadOnly cmdAnnulla As New Button With {.Text = "Annulla", .DialogResult = DialogResult.Cancel}

        ''' <summary>Shows the rows (codice, descr) starting on strStart; returns the code chosen, Nothing when cancelled.</summary>
        Public Shared Function Scegli(ByVal owner As Form, ByVal strTitle As String, ByVal dttRows As DataTable, ByVal strStart As String) As String
            Using frm As New FRM__ZOOM
                frm.Text = strTitle
                For Each dr As DataRow In dttRows.Rows
                    Dim oItem As ListViewItem = frm.lvLista.Items.Add(dr("codice").ToString)
                    oItem.SubItems.Add(dr("descr").ToString)
                    oItem.Selected = (oItem.Text = strStart)
                Next
                If frm.ShowDialog(owner) <> DialogResult.OK OrElse frm.lvLista.SelectedItems.Count = 0 Then Return Nothing
                Return frm.lvLista.SelectedItems(0).Text
            End Using
        End Function

        Public Sub New()
            Name = "FRM__ZOOM"
            ClientSize = New Size(420, 300)
            StartPosition = FormStartPosition.CenterParent
            lvLista.Columns.Add("Codice", 100)
            lvLista.Columns.Add("Descrizione", 280)
            AddHandler lvLista.DoubleClick, Sub() If lvLista.SelectedItems.Count > 0 Then DialogResult = DialogResult.OK
            Dim pnButtons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 34}
            pnButtons.Controls.AddRange({cmdAnnulla, cmdOk})
            Controls.Add(lvLista)
            Controls.Add(pnButtons)
            AcceptButton = cmdOk
            CancelButton = cmdAnnulla
        End Sub
    End Class

End Namespace
