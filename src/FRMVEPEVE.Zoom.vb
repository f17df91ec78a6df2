' Opens a lookup for whichever edit box on the form has focus when the toolbar zoom button is
' clicked, and writes the picked code back into that box. Each click builds a fresh CLE__PATB
' parameter object from the first row of oClePeve.dttAnaz. It then configures the object for the
' focused box and calls ZoomStrIn with a lookup name and DittaCorrente. The form-level strIn field
' carries the box's text into the lookup and is read back afterwards as the result. If none of the
' listed boxes has focus, the generic zoom runs instead, and any exception goes to
' CLN__STD.GestError.
Imports DevExpress.XtraBars


Partial Public Class FRMVEPEVE
    Inherits FRM__CHIL

#Region " Zoom "

    ''' <summary>
    ''' Overridable, so a derived form can replace the whole dispatch. Because of the Handles
    ''' clause, it runs on every ItemClick of tlbZoom.
    ''' </summary>
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        ' A new parameter object per click keeps strTipo and bTipoProposto, which only some
        ' branches set, from carrying over to a later lookup on a box that does not set them.
        Dim oClePatb As New CLE__PATB

        ' Everything below sits inside one Try, so a failure in any branch ends the handler
        ' without touching the focused box.
        Try
            With oClePeve
                ' Rows(0) assumes dttAnaz already holds at least one row. If it is empty, the
                ' indexer throws, and the Catch reports the error before any lookup opens.
                ' ToString turns a DBNull value into an empty string rather than failing.
                oClePatb.strCodPdc = .dttAnaz.Rows(0).Item("tb_azcodpcon").ToString
                ' tb_escomp is converted to text first and then passed through CLN__STD.NTSCInt,
                ' so the integer conversion is left to that helper whatever the column's stored
                ' type.
                oClePatb.nEscomp = CLN__STD.NTSCInt(.dttAnaz.Rows(0).Item("tb_escomp").ToString)
                ' The branches are tested top to bottom and the first focused box wins. Normally
                ' only one control holds focus, so at most one lookup opens per click.
                If edTb_cauemft.Focused = True Then
                    ' SetFastZoom receives the box's current text together with the parameter
                    ' object before bVisGriglia is set. Every branch repeats this call ahead of
                    ' the lookup.
                    Me.SetFastZoom(edTb_cauemft.Text, oClePatb)
                    oClePatb.bVisGriglia = True
                    ' strIn is seeded with the current text, both as input to ZoomStrIn and as the
                    ' baseline for the change check that follows it.
                    strIn = edTb_cauemft.Text
                    ' The same ZOOMTABCAUC lookup, with only bVisGriglia set beyond the shared
                    ' fields, is used by every box whose name begins edTb_cau.
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    ' The box is written only when strIn came back different. Closing the lookup
                    ' without a choice, or picking the code already shown, leaves the box and its
                    ' NTSTextDB value as they were.
                    If strIn <> edTb_cauemft.Text Then
                        ' The result goes through NTSTextDB rather than Text, so whatever that
                        ' property does on assignment runs only when the value really changed.
                        edTb_cauemft.NTSTextDB = strIn
                    End If
                ElseIf edTb_cauemfs.Focused = True Then
                    ' This branch follows the same pattern as the one above, applied to
                    ' edTb_cauemfs.
                    Me.SetFastZoom(edTb_cauemfs.Text, oClePatb)
                    oClePatb.bVisGriglia = True
                    strIn = edTb_cauemfs.Text
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_cauemfs.Text Then
                        edTb_cauemfs.NTSTextDB = strIn
                    End If
                ElseIf edTb_caunoac.Focused = True Then
                    Me.SetFastZoom(edTb_caunoac.Text, oClePatb)
                    oClePatb.bVisGriglia = True
                    strIn = edTb_caunoac.Text
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caunoac.Text Then
                        edTb_caunoac.NTSTextDB = strIn
                    End If
                ElseIf edTb_caunoaf.Focused = True Then
                    Me.SetFastZoom(edTb_caunoaf.Text, oClePatb)
                    oClePatb.bVisGriglia = True
                    strIn = edTb_caunoaf.Text
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caunoaf.Text Then
                        edTb_caunoaf.NTSTextDB = strIn
                    End If
                ElseIf edTb_cauinc.Focused = True Then
                    Me.SetFastZoom(edTb_cauinc.Text, oClePatb)
                    oClePatb.bVisGriglia = True
                    strIn = edTb_cauinc.Text
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_cauinc.Text Then
                        edTb_cauinc.NTSTextDB = strIn
                    End If
                ElseIf edTb_caucorr.Focused = True Then
                    Me.SetFastZoom(edTb_caucorr.Text, oClePatb)
                    oClePatb.bVisGriglia = True
                    strIn = edTb_caucorr.Text
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caucorr.Text Then
                        edTb_caucorr.NTSTextDB = strIn
                    End If
                ElseIf edTb_caustom.Focused = True Then
                    Me.SetFastZoom(edTb_caustom.Text, oClePatb)
                    oClePatb.bVisGriglia = True
                    strIn = edTb_caustom.Text
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caustom.Text Then
                        edTb_caustom.NTSTextDB = strIn
                    End If
                ElseIf edTb_concas.Focused = True Then
                    ' The edTb_con boxes use a second pattern: after SetFastZoom they fix strTipo
                    ' and disable bTipoProposto before opening ZOOMANAGRAS. Here strIn is assigned
                    ' before bVisGriglia, which is the reverse of the earlier branches. The two
                    ' assignments do not depend on each other, so the order has no effect.
                    Me.SetFastZoom(edTb_concas.Text, oClePatb)
                    strIn = edTb_concas.Text
                    oClePatb.bVisGriglia = True
                    ' Every ZOOMANAGRAS branch sets strTipo to "S" before the lookup.
                    oClePatb.strTipo = "S"
                    ' bTipoProposto is set to False in every branch that also sets strTipo. No
                    ' branch sets it without strTipo.
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_concas.Text Then
                        edTb_concas.NTSTextDB = strIn
                    End If
                ElseIf edTb_conabat.Focused = True Then
                    Me.SetFastZoom(edTb_conabat.Text, oClePatb)
                    strIn = edTb_conabat.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_conabat.Text Then
                        edTb_conabat.NTSTextDB = strIn
                    End If
                ElseIf edTb_conabpa.Focused = True Then
                    Me.SetFastZoom(edTb_conabpa.Text, oClePatb)
                    strIn = edTb_conabpa.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_conabpa.Text Then
                        edTb_conabpa.NTSTextDB = strIn
                    End If
                ElseIf edTb_conomag.Focused = True Then
                    Me.SetFastZoom(edTb_conomag.Text, oClePatb)
                    strIn = edTb_conomag.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_conomag.Text Then
                        edTb_conomag.NTSTextDB = strIn
                    End If
                ElseIf edTb_conribo.Focused = True Then
                    Me.SetFastZoom(edTb_conribo.Text, oClePatb)
                    strIn = edTb_conribo.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_conribo.Text Then
                        edTb_conribo.NTSTextDB = strIn
                    End If
                ElseIf edTb_conriin.Focused = True Then
                    Me.SetFastZoom(edTb_conriin.Text, oClePatb)
                    strIn = edTb_conriin.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_conriin.Text Then
                        edTb_conriin.NTSTextDB = strIn
                    End If
                ElseIf edTb_conriac.Focused = True Then
                    Me.SetFastZoom(edTb_conriac.Text, oClePatb)
                    strIn = edTb_conriac.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_conriac.Text Then
                        edTb_conriac.NTSTextDB = strIn
                    End If
                ElseIf edTb_concauz.Focused = True Then
                    Me.SetFastZoom(edTb_concauz.Text, oClePatb)
                    strIn = edTb_concauz.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_concauz.Text Then
                        edTb_concauz.NTSTextDB = strIn
                    End If
                ElseIf edTb_conclpriv.Focused = True Then
                    ' edTb_conclpriv is the one box that departs from the edTb_con pattern: it
                    ' uses strTipo "C" and the ZOOMANAGRA lookup instead of "S" with ZOOMANAGRAS.
                    Me.SetFastZoom(edTb_conclpriv.Text, oClePatb)
                    strIn = edTb_conclpriv.Text
                    oClePatb.bVisGriglia = True
                    ' "C" appears nowhere else in the handler. If this type changes, the lookup
                    ' name at the ZoomStrIn call below must stay consistent with it.
                    oClePatb.strTipo = "C"
                    oClePatb.bTipoProposto = False
                    ' Only this branch uses ZOOMANAGRA, so any change to that lookup's expected
                    ' parameters affects just this box.
                    ZoomStrIn("ZOOMANAGRA", DittaCorrente, oClePatb)
                    If strIn <> edTb_conclpriv.Text Then
                        edTb_conclpriv.NTSTextDB = strIn
                    End If
                ElseIf edTb_contimba.Focused = True Then
                    ' edTb_contimba returns to the "S" / ZOOMANAGRAS configuration shared by the
                    ' other edTb_con boxes.
                    Me.SetFastZoom(edTb_contimba.Text, oClePatb)
                    strIn = edTb_contimba.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_contimba.Text Then
                        edTb_contimba.NTSTextDB = strIn
                    End If
                ElseIf edTb_concrrfc.Focused = True Then
                    Me.SetFastZoom(edTb_concrrfc.Text, oClePatb)
                    strIn = edTb_concrrfc.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_concrrfc.Text Then
                        edTb_concrrfc.NTSTextDB = strIn
                    End If
                ElseIf edTb_concrrfp.Focused = True Then
                    Me.SetFastZoom(edTb_concrrfp.Text, oClePatb)
                    strIn = edTb_concrrfp.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_concrrfp.Text Then
                        edTb_concrrfp.NTSTextDB = strIn
                    End If
                ElseIf edTb_conivrfp.Focused = True Then
                    ' edTb_conivrfp is the last box in the ZOOMANAGRAS group. Every branch after
                    ' it uses ZOOMTABCAUC again.
                    Me.SetFastZoom(edTb_conivrfp.Text, oClePatb)
                    strIn = edTb_conivrfp.Text
                    oClePatb.bVisGriglia = True
                    oClePatb.strTipo = "S"
                    oClePatb.bTipoProposto = False
                    ZoomStrIn("ZOOMANAGRAS", DittaCorrente, oClePatb)
                    If strIn <> edTb_conivrfp.Text Then
                        edTb_conivrfp.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfincc.Focused = True Then  '08PR $240
                    ' From here through edTb_caunoacat, the branches use the ZOOMTABCAUC pattern
                    ' of the first group again, with no strTipo or bTipoProposto.
                    Me.SetFastZoom(edTb_caurfincc.Text, oClePatb)
                    strIn = edTb_caurfincc.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfincc.Text Then
                        edTb_caurfincc.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfparc.Focused = True Then
                    Me.SetFastZoom(edTb_caurfparc.Text, oClePatb)
                    strIn = edTb_caurfparc.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfparc.Text Then
                        edTb_caurfparc.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfnonc.Focused = True Then
                    Me.SetFastZoom(edTb_caurfnonc.Text, oClePatb)
                    strIn = edTb_caurfnonc.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfnonc.Text Then
                        edTb_caurfnonc.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfriec.Focused = True Then
                    Me.SetFastZoom(edTb_caurfriec.Text, oClePatb)
                    strIn = edTb_caurfriec.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfriec.Text Then
                        edTb_caurfriec.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfincp.Focused = True Then
                    Me.SetFastZoom(edTb_caurfincp.Text, oClePatb)
                    strIn = edTb_caurfincp.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfincp.Text Then
                        edTb_caurfincp.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfparp.Focused = True Then
                    Me.SetFastZoom(edTb_caurfparp.Text, oClePatb)
                    strIn = edTb_caurfparp.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfparp.Text Then
                        edTb_caurfparp.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfnonp.Focused = True Then
                    Me.SetFastZoom(edTb_caurfnonp.Text, oClePatb)
                    strIn = edTb_caurfnonp.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfnonp.Text Then
                        edTb_caurfnonp.NTSTextDB = strIn
                    End If
                ElseIf edTb_caurfriep.Focused = True Then
                    Me.SetFastZoom(edTb_caurfriep.Text, oClePatb)
                    strIn = edTb_caurfriep.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caurfriep.Text Then
                        edTb_caurfriep.NTSTextDB = strIn
                    End If
                ElseIf edTb_cauemftat.Focused = True Then
                    ' edTb_cauemftat is tested separately from edTb_cauemft. Each box has its own
                    ' branch, and a box added to the form gets no specific lookup until a branch
                    ' like this is added for it.
                    Me.SetFastZoom(edTb_cauemftat.Text, oClePatb)
                    strIn = edTb_cauemftat.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_cauemftat.Text Then
                        edTb_cauemftat.NTSTextDB = strIn
                    End If
                ElseIf edTb_caunoacat.Focused = True Then
                    ' edTb_caunoacat is the last specific branch. It uses the same ZOOMTABCAUC
                    ' setup as edTb_caunoac.
                    Me.SetFastZoom(edTb_caunoacat.Text, oClePatb)
                    strIn = edTb_caunoacat.Text
                    oClePatb.bVisGriglia = True
                    ZoomStrIn("ZOOMTABCAUC", DittaCorrente, oClePatb)
                    If strIn <> edTb_caunoacat.Text Then
                        edTb_caunoacat.NTSTextDB = strIn
                    End If
                Else
                    ' When focus is on a control not listed above, NTSCallStandardZoom runs
                    ' instead. The parameter object built earlier is not passed on, and strIn is
                    ' not changed by this handler.
                    NTSCallStandardZoom()
                End If
            End With
        Catch ex As Exception
            ' Any exception from any branch is passed to CLN__STD.GestError with this form and
            ' oApp's error info and log file, and the handler then returns normally.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

#End Region


End Class
