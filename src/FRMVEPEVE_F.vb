' Declares the controls and shared data fields of a child form derived from FRM__CHIL, and
' releases its component container on disposal. The labels and numeric text boxes are declared
' WithEvents so Handles clauses elsewhere in the partial class can bind to their events.
Imports SytaVan.CLN__STD

Partial Public Class FRMVEPEVE_F
    Inherits SytaVan.FRM__CHIL

    Public WithEvents NtsTabPage5 As SytaVan.NTSTabPage
    Public WithEvents NtsPanel1 As SytaVan.NTSPanel
    Public WithEvents lbXx_tipobfrkq As SytaVan.NTSLabel
    Public WithEvents edTb_tipobfrkq As SytaVan.NTSTextBoxNum
    Public WithEvents lbTb_tipobfrkq As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrkr As SytaVan.NTSLabel
    Public WithEvents edTb_tipobfrkr As SytaVan.NTSTextBoxNum
    Public WithEvents lbTb_tipobfrkr As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrks As SytaVan.NTSLabel
    Public WithEvents edTb_tipobfrks As SytaVan.NTSTextBoxNum
    Public WithEvents lbTb_tipobfrks As SytaVan.NTSLabel

    Dim Moduli_P As Integer = 1073741823
    Dim ModuliExt_P As Integer = 4128
    Dim ModuliSup_P As Integer = 0
    Dim ModuliSupExt_P As Integer = 0
    Dim ModuliPtn_P As Integer = 0
    Dim ModuliPtnExt_P As Integer = 0
    Public oClePeve As CLEVEPEVE
    Public dsPeve As DataSet
    ''' <summary>
    ''' dcPeve is created with the form, unlike dsPeve, oClePeve and oCallParams, which stay Nothing
    ''' until something assigns them.
    ''' </summary>
    Public dcPeve As New BindingSource
    Public oCallParams As CLE__CLDP

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, and only if it was ever
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs last in both cases, after this form's own components.
        MyBase.Dispose(disposing)
    End Sub
End Class
