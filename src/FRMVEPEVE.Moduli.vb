' Declares part of a form class derived from SytaVan.FRM__CHIL: its constructor, its Dispose
' override, six integer values exposed through read-only properties, a BindingSource, and the
' toolbar, tab, panel, label and numeric text box fields. The integer fields get their values only
' from their initializers, and no code here writes them again, so each property returns that
' starting value for the life of the form. The control fields are declared WithEvents, so methods
' of this class can handle their events through Handles clauses.
Imports System.Data.SqlClient
Imports System.Math


Partial Public Class FRMVEPEVE
    Inherits SytaVan.FRM__CHIL

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Only the base constructor runs here. In Visual Basic the field initializers below run
        ' right after this call, so dcPeve and the integer values already exist when the
        ' constructor returns.
        MyBase.New()
    End Sub

    'Form esegue Dispose del proprio Components.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose, when disposing is
        ' True. The Nothing test covers a form whose container was never created.
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, after this class has released its components, so
        ' the base form is torn down last.
        MyBase.Dispose(disposing)
    End Sub


    ''' <summary>
    ''' The _P fields are the backing stores for the read-only properties below. The four Sup and
    ''' Ptn values start at zero, and only Moduli_P and ModuliExt_P are non-zero.
    ''' </summary>
    Private Moduli_P As Integer = &H3FFFFFFF
    Private ModuliExt_P As Integer = &H1020
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0
    ''' <summary>
    ''' The field is Public and created with each form instance, so outside code can reach this
    ''' binding source without waiting for controls to be set up.
    ''' </summary>
    Public dcPeve As BindingSource = New BindingSource

    ''' <summary>
    ''' The property has no setter, so code outside the class can read the value but never change
    ''' it.
    ''' </summary>
    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property

    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property

    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property


    ''' <summary>
    ''' These fields are Public, so other code can reach the controls directly. Assigning a new
    ''' control to a WithEvents field moves its Handles-clause handlers from the old control to the
    ''' new one.
    ''' </summary>
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl


    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl


    Public WithEvents tlbMain As SytaVan.NTSBar


    Public WithEvents tlbSalva As SytaVan.NTSBarButtonItem


    Public WithEvents tlbRipristina As SytaVan.NTSBarButtonItem


    Public WithEvents tlbZoom As SytaVan.NTSBarButtonItem


    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem


    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem


    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl


    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl


    ''' <summary>
    ''' This tab control's fields are followed by five page fields, NtsTabPage1 through NtsTabPage5.
    ''' </summary>
    Public WithEvents tabPeve As SytaVan.NTSTabControl


    Public WithEvents NtsTabPage1 As SytaVan.NTSTabPage


    Public WithEvents NtsTabPage2 As SytaVan.NTSTabPage


    Public WithEvents NtsTabPage3 As SytaVan.NTSTabPage


    Public WithEvents NtsTabPage4 As SytaVan.NTSTabPage


    Public WithEvents NtsTabPage5 As SytaVan.NTSTabPage


    ''' <summary>
    ''' Fields from here on come in sets that share a suffix. Each set has a label lbTb_, a numeric
    ''' text box edTb_ and a second label lbXx_, so a new value needs all three names.
    ''' </summary>
    Public WithEvents pnPeve1 As SytaVan.NTSPanel


    Public WithEvents lbTb_cauemft As SytaVan.NTSLabel


    Public WithEvents edTb_cauemft As SytaVan.NTSTextBoxNum


    Public WithEvents lbXx_cauemft As SytaVan.NTSLabel


    Public WithEvents lbXx_cauemfs As SytaVan.NTSLabel


    Public WithEvents edTb_cauemfs As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_cauemfs As SytaVan.NTSLabel


    Public WithEvents lbXx_caunoac As SytaVan.NTSLabel


    Public WithEvents edTb_caunoac As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_caunoac As SytaVan.NTSLabel


    Public WithEvents lbXx_caunoaf As SytaVan.NTSLabel


    Public WithEvents edTb_caunoaf As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_caunoaf As SytaVan.NTSLabel


    Public WithEvents lbXx_cauinc As SytaVan.NTSLabel


    Public WithEvents edTb_cauinc As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_Cauinc As SytaVan.NTSLabel


    Public WithEvents lbXx_caucorr As SytaVan.NTSLabel


    Public WithEvents edTb_caucorr As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_caucorr As SytaVan.NTSLabel


    Public WithEvents lbXx_caustom As SytaVan.NTSLabel


    Public WithEvents edTb_caustom As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_caustom As SytaVan.NTSLabel


    Public WithEvents lbXx_iva15 As SytaVan.NTSLabel


    Public WithEvents edTb_iva15 As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_iva15 As SytaVan.NTSLabel


    Public WithEvents lbXx_ivainc As SytaVan.NTSLabel


    Public WithEvents edTb_ivainc As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_ivainc As SytaVan.NTSLabel


    ''' <summary>
    ''' The second panel's fields follow the same lbXx_, edTb_ and lbTb_ pattern as the first.
    ''' </summary>
    Public WithEvents pnPeve2 As SytaVan.NTSPanel


    Public WithEvents lbXx_concas As SytaVan.NTSLabel


    Public WithEvents edTb_concas As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_concas As SytaVan.NTSLabel


    Public WithEvents lbXx_conabat As SytaVan.NTSLabel


    Public WithEvents edTb_conabat As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_conabat As SytaVan.NTSLabel


    Public WithEvents lbXx_conabpa As SytaVan.NTSLabel


    Public WithEvents edTb_conabpa As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_conabpa As SytaVan.NTSLabel


    Public WithEvents lbXx_conomag As SytaVan.NTSLabel


    Public WithEvents edTb_conomag As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_conomag As SytaVan.NTSLabel


    Public WithEvents lbXx_conribo As SytaVan.NTSLabel


    Public WithEvents edTb_conribo As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_conribo As SytaVan.NTSLabel


    Public WithEvents lbXx_conriin As SytaVan.NTSLabel


    Public WithEvents edTb_conriin As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_conriin As SytaVan.NTSLabel


    Public WithEvents lbXx_conriac As SytaVan.NTSLabel


    Public WithEvents edTb_conriac As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_conriac As SytaVan.NTSLabel


    Public WithEvents lbXx_concauz As SytaVan.NTSLabel


    Public WithEvents edTb_concauz As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_concauz As SytaVan.NTSLabel


    Public WithEvents lbXx_conclpriv As SytaVan.NTSLabel


    Public WithEvents edTb_conclpriv As SytaVan.NTSTextBoxNum


    Public WithEvents lbTb_conclpriv As SytaVan.NTSLabel


    ''' <summary>
    ''' This label is the last control field declared in this part of the class.
    ''' </summary>
    Public WithEvents lbXx_contimba As SytaVan.NTSLabel


End Class
