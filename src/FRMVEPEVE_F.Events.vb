' Event handlers for a settings form bound to the TABPEVE table in dsPeve, which oClePeve fills
' and saves. On load, oClePeve opens the data before the combo and the form controls are bound to
' dcPeve, so the bindings find a filled table. The zoom button opens a lookup for whichever code
' field has focus and writes back what the user picks through the form-level strIn value. Save,
' restore and exit all work through dcPeve and dsPeve: pending edits are committed or cancelled on
' the binding before the dataset is saved or rolled back. Exit calls Salva first and closes only
' if it reports success.
Imports System
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__PATB

Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data.SqlTypes
Imports System.Net.Mail

Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class FRMVEPEVE_F
    Inherits FRM__CHIL

#Region " Events"
    '---------------------------------------------------------------------------------------
    ' Procedure	: tlbZoom_ItemClick
    ' DateTime	: 29/09/2006
    '---------------------------------------------------------------------------------------
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        ' A new Par is built on every click and only one branch runs before Exit Sub, so options a
        ' branch sets (strTipo, bTipoProposto) never carry over into a lookup for another field.
        Dim Par As New CLE__PATB
        Try
            ' Both values come from the first row of dttAnaz, so that table must hold at least one
            ' row. If it is empty, Rows(0) throws, the catch reports the error and no lookup
            ' opens.
            Par.strCodPdc = oClePeve.dttAnaz.Rows(0).Item("tb_azcodpcon").ToString
            Par.nEscomp = NTSCInt(oClePeve.dttAnaz.Rows(0).Item("tb_escomp").ToString)

            ' The fields are tested in a fixed order and the first one with focus wins. Each
            ' branch follows the same steps: pass the typed text to SetFastZoom, ask for the grid
            ' view, put the current text in strIn, open the lookup, then copy strIn back.
            If (edTb_cauemft.Focused = True) Then
                SetFastZoom(edTb_cauemft.Text, Par)
                Par.bVisGriglia = True
                ' strIn carries the field's current text into ZoomStrIn and is read again after
                ' the call. The code takes any difference from the field text as the user's new
                ' choice.
                strIn = edTb_cauemft.Text
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                ' If the lookup leaves strIn equal to the text, the field is not touched. For
                ' example, with "VE" typed and the lookup cancelled, strIn is still "VE" and
                ' nothing is written.
                If (strIn <> edTb_cauemft.Text) Then
                    ' The new code is written through NTSTextDB, not Text, so the value goes
                    ' through the control's data-bound property.
                    edTb_cauemft.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            ' This field and the next four use the same ZOOMTABCAUC lookup and the same steps as
            ' the one above; only the target control changes.
            If (edTb_cauemfs.Focused = True) Then
                SetFastZoom(edTb_cauemfs.Text, Par)
                Par.bVisGriglia = True
                strIn = edTb_cauemfs.Text
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_cauemfs.Text) Then
                    edTb_cauemfs.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_caunoac.Focused = True) Then
                SetFastZoom(edTb_caunoac.Text, Par)
                Par.bVisGriglia = True
                strIn = edTb_caunoac.Text
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caunoac.Text) Then
                    edTb_caunoac.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_caunoaf.Focused = True) Then
                SetFastZoom(edTb_caunoaf.Text, Par)
                Par.bVisGriglia = True
                strIn = edTb_caunoaf.Text
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caunoaf.Text) Then
                    edTb_caunoaf.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_cauinc.Focused = True) Then
                SetFastZoom(edTb_cauinc.Text, Par)
                Par.bVisGriglia = True
                strIn = edTb_cauinc.Text
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_cauinc.Text) Then
                    edTb_cauinc.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_caucorr.Focused = True) Then
                SetFastZoom(edTb_caucorr.Text, Par)
                Par.bVisGriglia = True
                strIn = edTb_caucorr.Text
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caucorr.Text) Then
                    edTb_caucorr.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_caustom.Focused = True) Then
                SetFastZoom(edTb_caustom.Text, Par)
                Par.bVisGriglia = True
                strIn = edTb_caustom.Text
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caustom.Text) Then
                    edTb_caustom.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            ' Account fields use the ZOOMANAGRAS lookup with strTipo "S" and bTipoProposto False,
            ' set on Par before the call. Here strIn is filled before bVisGriglia is set, but both
            ' are set before the lookup opens, so the order has no effect.
            If (edTb_concas.Focused = True) Then
                SetFastZoom(edTb_concas.Text, Par)
                strIn = edTb_concas.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_concas.Text) Then
                    edTb_concas.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            ' Same account lookup as the previous branch, aimed at this field.
            If (edTb_conabat.Focused = True) Then
                SetFastZoom(edTb_conabat.Text, Par)
                strIn = edTb_conabat.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_conabat.Text) Then
                    edTb_conabat.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_conabpa.Focused = True) Then
                SetFastZoom(edTb_conabpa.Text, Par)
                strIn = edTb_conabpa.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_conabpa.Text) Then
                    edTb_conabpa.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_conomag.Focused = True) Then
                SetFastZoom(edTb_conomag.Text, Par)
                strIn = edTb_conomag.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_conomag.Text) Then
                    edTb_conomag.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            ' The remaining "S" account fields down to edTb_conivrfp repeat this pattern, except
            ' edTb_conclpriv.
            If (edTb_conribo.Focused = True) Then
                SetFastZoom(edTb_conribo.Text, Par)
                strIn = edTb_conribo.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_conribo.Text) Then
                    edTb_conribo.NTSTextDB = strIn
                End If
                Exit Sub
            End If


            If (edTb_conriin.Focused = True) Then
                SetFastZoom(edTb_conriin.Text, Par)
                strIn = edTb_conriin.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_conriin.Text) Then
                    edTb_conriin.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_conriac.Focused = True) Then
                SetFastZoom(edTb_conriac.Text, Par)
                strIn = edTb_conriac.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_conriac.Text) Then
                    edTb_conriac.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_concauz.Focused = True) Then
                SetFastZoom(edTb_concauz.Text, Par)
                strIn = edTb_concauz.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_concauz.Text) Then
                    edTb_concauz.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            ' The only branch that uses the ZOOMANAGRA lookup and strTipo "C". Every other account
            ' field in this handler passes "S" to ZOOMANAGRAS.
            If (edTb_conclpriv.Focused = True) Then
                SetFastZoom(edTb_conclpriv.Text, Par)
                strIn = edTb_conclpriv.Text
                Par.bVisGriglia = True
                Par.strTipo = "C"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRA", DittaCorrente, Par)
                If (strIn <> edTb_conclpriv.Text) Then
                    edTb_conclpriv.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            ' Back to the "S" account lookup, the same as the fields before edTb_conclpriv.
            If (edTb_contimba.Focused = True) Then
                SetFastZoom(edTb_contimba.Text, Par)
                strIn = edTb_contimba.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_contimba.Text) Then
                    edTb_contimba.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_concrrfc.Focused = True) Then
                SetFastZoom(edTb_concrrfc.Text, Par)
                strIn = edTb_concrrfc.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_concrrfc.Text) Then
                    edTb_concrrfc.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_concrrfp.Focused = True) Then
                SetFastZoom(edTb_concrrfp.Text, Par)
                strIn = edTb_concrrfp.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_concrrfp.Text) Then
                    edTb_concrrfp.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            If (edTb_conivrfp.Focused = True) Then
                SetFastZoom(edTb_conivrfp.Text, Par)
                strIn = edTb_conivrfp.Text
                Par.bVisGriglia = True
                Par.strTipo = "S"
                Par.bTipoProposto = False
                ZoomStrIn("ZOOMANAGRAS", DittaCorrente, Par)
                If (strIn <> edTb_conivrfp.Text) Then
                    edTb_conivrfp.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            ' These eight fields go back to the ZOOMTABCAUC lookup. They set no strTipo, and
            ' because Par is new on each click, no "S" or "C" from an account branch can reach
            ' them.
            If (edTb_caurfincc.Focused = True) Then
                SetFastZoom(edTb_caurfincc.Text, Par)
                strIn = edTb_caurfincc.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfincc.Text) Then
                    edTb_caurfincc.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            If (edTb_caurfparc.Focused = True) Then
                SetFastZoom(edTb_caurfparc.Text, Par)
                strIn = edTb_caurfparc.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfparc.Text) Then
                    edTb_caurfparc.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            If (edTb_caurfnonc.Focused = True) Then
                SetFastZoom(edTb_caurfnonc.Text, Par)
                strIn = edTb_caurfnonc.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfnonc.Text) Then
                    edTb_caurfnonc.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            If (edTb_caurfriec.Focused = True) Then
                SetFastZoom(edTb_caurfriec.Text, Par)
                strIn = edTb_caurfriec.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfriec.Text) Then
                    edTb_caurfriec.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            If (edTb_caurfincp.Focused = True) Then
                SetFastZoom(edTb_caurfincp.Text, Par)
                strIn = edTb_caurfincp.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfincp.Text) Then
                    edTb_caurfincp.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            If (edTb_caurfparp.Focused = True) Then
                SetFastZoom(edTb_caurfparp.Text, Par)
                strIn = edTb_caurfparp.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfparp.Text) Then
                    edTb_caurfparp.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            If (edTb_caurfnonp.Focused = True) Then
                SetFastZoom(edTb_caurfnonp.Text, Par)
                strIn = edTb_caurfnonp.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfnonp.Text) Then
                    edTb_caurfnonp.NTSTextDB = strIn
                End If
                Exit Sub
            End If
            If (edTb_caurfriep.Focused = True) Then
                SetFastZoom(edTb_caurfriep.Text, Par)
                strIn = edTb_caurfriep.Text
                Par.bVisGriglia = True
                ZoomStrIn("ZOOMTABCAUC", DittaCorrente, Par)
                If (strIn <> edTb_caurfriep.Text) Then
                    edTb_caurfriep.NTSTextDB = strIn
                End If
                Exit Sub
            End If

            ' Reached only when none of the listed fields has focus. The zoom request then goes to
            ' the standard handler for the focused control.
            NTSCallStandardZoom()
        Catch ex As Exception
            ' Every failure in the handler, including an empty dttAnaz, is reported through
            ' GestError and not passed on, so the form stays open.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub FRMVEPEVE_F_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Controls are set up before any data is loaded, and binding happens last, after Apri
            ' has filled dsPeve.
            InitControls()
            ' Apri fills dsPeve for the current company. The TABPEVE table bound below must exist
            ' in it after this call.
            oClePeve.Apri(DittaCorrente, dsPeve)
            ' The combo gets its list from ListaVacurad. The returned source must expose "cod" and
            ' "descr", because those names are used next as the stored value and the shown text.
            cbTb_vacurad.DataSource = oClePeve.ListaVacurad()
            cbTb_vacurad.ValueMember = "cod"
            cbTb_vacurad.DisplayMember = "descr"
            ' dcPeve wraps the TABPEVE table, and the form's controls are then bound through
            ' dcPeve. Save and restore work through this same binding.
            dcPeve.DataSource = dsPeve.Tables("TABPEVE")
            NTSFormAddDataBinding(dcPeve, Me)
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' Ends the edit in progress and writes the settings; False when they could not be written.
    Public Overridable Function Salva() As Boolean
        ' Validate pushes the value of the control being edited into its binding, and EndEdit then
        ' commits the pending row edit to dsPeve. Without both steps, the last value typed could
        ' be left out of what oClePeve.Salva writes.
        Me.Validate()
        dcPeve.EndEdit()
        Return oClePeve.Salva()
    End Function

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            ' The Boolean result is ignored here, so after a failed save the form stays as it is
            ' and this handler shows nothing more. Exceptions are reported by GestError.
            Salva()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Try
            ' Drops the changes not yet saved and shows the stored values again.
            dcPeve.CancelEdit()
            ' After CancelEdit drops the edit in progress, RejectChanges returns every row in
            ' dsPeve to the values it had when last loaded or saved.
            dsPeve.RejectChanges()
            ' False tells the bound controls that only values changed, not the table's columns, so
            ' they reread the restored data without rebuilding their bindings.
            dcPeve.ResetBindings(False)
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Simulates F1 so help opens through normal key handling.
        SendKeys.SendWait("{F1}")
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        ' The form closes only when Salva returns True, so a failed save keeps the user on the
        ' form with the edits still in place. No Try wraps this handler, so an exception from
        ' Salva goes to the caller and is not reported through GestError.
        If Not Salva() Then Exit Sub
        Me.Close()
    End Sub
#End Region

End Class
