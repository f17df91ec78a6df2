' Partial form class, derived from SytaVan.FRM__CHIL, that declares its controls as public
' WithEvents fields so that event handlers elsewhere in the class can bind to them with Handles
' clauses. The controls are pairs of labels, four DevExpress bar dock areas, a tab control with
' four pages and two panels. Six read-only Integer properties each return their matching _P field
' unchanged, so other code can read these values through the form but cannot assign them here.
Partial Class FRMVEPEVE_F
    Inherits SytaVan.FRM__CHIL

    ''' <summary>
    ''' Labels are declared in pairs that share a suffix, one with the lbXx_ prefix and one with the
    ''' lbTb_ prefix, but the pairs do not appear in a fixed order.
    ''' </summary>
    Public WithEvents lbXx_tipobfrkn As SytaVan.NTSLabel
    Public WithEvents lbTb_tipobfrkn As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrkf As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrki As SytaVan.NTSLabel
    Public WithEvents lbTb_tipobfrki As SytaVan.NTSLabel
    Public WithEvents lbTb_tipobfrkf As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrke As SytaVan.NTSLabel
    Public WithEvents lbTb_tipobfrke As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrkc As SytaVan.NTSLabel
    Public WithEvents lbTb_tipobfrkc As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrkb As SytaVan.NTSLabel
    Public WithEvents lbTb_tipobfrkb As SytaVan.NTSLabel
    Public WithEvents lbXx_tipobfrka As SytaVan.NTSLabel
    Public WithEvents lbTb_tipobfrka As SytaVan.NTSLabel
    Public WithEvents edXx_vlistin As SytaVan.NTSLabel
    ''' <summary>
    ''' These properties have no setter, so the only way to change a value is to assign Moduli_P or
    ''' one of its sibling fields from inside the class.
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
    ''' In DevExpress, each BarDockControl is the docking area along one edge of the form where
    ''' toolbars and menus can attach.
    ''' </summary>
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents tabPeve As SytaVan.NTSTabControl
    Public WithEvents NtsTabPage1 As SytaVan.NTSTabPage
    Public WithEvents NtsTabPage2 As SytaVan.NTSTabPage
    Public WithEvents NtsTabPage3 As SytaVan.NTSTabPage
    Public WithEvents NtsTabPage4 As SytaVan.NTSTabPage
    Public WithEvents pnPeve1 As SytaVan.NTSPanel
    Public WithEvents lbTb_cauemft As SytaVan.NTSLabel
    Public WithEvents lbXx_cauemft As SytaVan.NTSLabel
    Public WithEvents lbXx_cauemfs As SytaVan.NTSLabel
    Public WithEvents lbTb_cauemfs As SytaVan.NTSLabel
    Public WithEvents lbXx_caunoac As SytaVan.NTSLabel
    Public WithEvents lbTb_caunoac As SytaVan.NTSLabel
    Public WithEvents lbXx_caunoaf As SytaVan.NTSLabel
    Public WithEvents lbTb_caunoaf As SytaVan.NTSLabel
    Public WithEvents lbXx_cauinc As SytaVan.NTSLabel
    ''' <summary>
    ''' The capital C differs from lbXx_cauinc, but Visual Basic identifiers ignore case, so code
    ''' that writes lbTb_cauinc still refers to this field.
    ''' </summary>
    Public WithEvents lbTb_Cauinc As SytaVan.NTSLabel
    Public WithEvents lbXx_caucorr As SytaVan.NTSLabel
    Public WithEvents lbTb_caucorr As SytaVan.NTSLabel
    Public WithEvents lbXx_caustom As SytaVan.NTSLabel
    Public WithEvents lbTb_caustom As SytaVan.NTSLabel
    Public WithEvents lbXx_iva15 As SytaVan.NTSLabel
    Public WithEvents lbTb_iva15 As SytaVan.NTSLabel
    Public WithEvents lbXx_ivainc As SytaVan.NTSLabel
    Public WithEvents lbTb_ivainc As SytaVan.NTSLabel
    Public WithEvents pnPeve2 As SytaVan.NTSPanel
    Public WithEvents lbXx_concas As SytaVan.NTSLabel
    Public WithEvents lbTb_concas As SytaVan.NTSLabel
    Public WithEvents lbXx_conabat As SytaVan.NTSLabel
    Public WithEvents lbTb_conabat As SytaVan.NTSLabel
    Public WithEvents lbXx_conabpa As SytaVan.NTSLabel
    Public WithEvents lbTb_conabpa As SytaVan.NTSLabel
End Class
