Partial Class FRMVEPEVE_F
    Inherits SytaVan.FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMVEPEVE_F))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager()
        Me.tlbMain = New SytaVan.NTSBar()
        Me.tlbSalva = New SytaVan.NTSBarButtonItem()
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem()
        Me.tlbZoom = New SytaVan.NTSBarButtonItem()
        Me.tlbGuida = New SytaVan.NTSBarButtonItem()
        Me.tlbEsci = New SytaVan.NTSBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.tabPeve = New SytaVan.NTSTabControl()
        Me.NtsTabPage1 = New SytaVan.NTSTabPage()
        Me.pnPeve1 = New SytaVan.NTSPanel()
        Me.lbTb_ivainc3 = New SytaVan.NTSLabel()
        Me.lbXx_ivainc3 = New SytaVan.NTSLabel()
        Me.edTb_ivainc3 = New SytaVan.NTSTextBoxNum()
        Me.edTb_datfinivainc2 = New SytaVan.NTSTextBoxData()
        Me.lbXx_ivainc2 = New SytaVan.NTSLabel()
        Me.edTb_ivainc2 = New SytaVan.NTSTextBoxNum()
        Me.lbTb_ivainc2 = New SytaVan.NTSLabel()
        Me.edTb_datfinivainc3 = New SytaVan.NTSTextBoxData()
        Me.lbTb_caustib = New SytaVan.NTSLabel()
        Me.lbXx_caustib = New SytaVan.NTSLabel()
        Me.edTb_caustib = New SytaVan.NTSTextBoxNum()
        Me.lbXx_ivainc = New SytaVan.NTSLabel()
        Me.edTb_ivainc = New SytaVan.NTSTextBoxNum()
        Me.lbTb_ivainc = New SytaVan.NTSLabel()
        Me.lbXx_iva15 = New SytaVan.NTSLabel()
        Me.edTb_iva15 = New SytaVan.NTSTextBoxNum()
        Me.lbTb_iva15 = New SytaVan.NTSLabel()
        Me.lbXx_caustom = New SytaVan.NTSLabel()
        Me.edTb_caustom = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caustom = New SytaVan.NTSLabel()
        Me.lbXx_caucorr = New SytaVan.NTSLabel()
        Me.edTb_caucorr = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caucorr = New SytaVan.NTSLabel()
        Me.lbXx_cauinc = New SytaVan.NTSLabel()
        Me.edTb_cauinc = New SytaVan.NTSTextBoxNum()
        Me.lbTb_Cauinc = New SytaVan.NTSLabel()
        Me.lbXx_caunoaf = New SytaVan.NTSLabel()
        Me.edTb_caunoaf = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caunoaf = New SytaVan.NTSLabel()
        Me.lbXx_caunoac = New SytaVan.NTSLabel()
        Me.edTb_caunoac = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caunoac = New SytaVan.NTSLabel()
        Me.lbXx_cauemfs = New SytaVan.NTSLabel()
        Me.edTb_cauemfs = New SytaVan.NTSTextBoxNum()
        Me.lbTb_cauemfs = New SytaVan.NTSLabel()
        Me.lbXx_cauemft = New SytaVan.NTSLabel()
        Me.edTb_cauemft = New SytaVan.NTSTextBoxNum()
        Me.lbTb_cauemft = New SytaVan.NTSLabel()
        Me.NtsTabPage2 = New SytaVan.NTSTabPage()
        Me.pnPeve2 = New SytaVan.NTSPanel()
        Me.lbXx_contimba = New SytaVan.NTSLabel()
        Me.edTb_contimba = New SytaVan.NTSTextBoxNum()
        Me.lbTb_contimba = New SytaVan.NTSLabel()
        Me.lbXx_conclpriv = New SytaVan.NTSLabel()
        Me.edTb_conclpriv = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conclpriv = New SytaVan.NTSLabel()
        Me.lbXx_concauz = New SytaVan.NTSLabel()
        Me.edTb_concauz = New SytaVan.NTSTextBoxNum()
        Me.lbTb_concauz = New SytaVan.NTSLabel()
        Me.lbXx_conriac = New SytaVan.NTSLabel()
        Me.edTb_conriac = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conriac = New SytaVan.NTSLabel()
        Me.lbXx_conriin = New SytaVan.NTSLabel()
        Me.edTb_conriin = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conriin = New SytaVan.NTSLabel()
        Me.lbXx_conribo = New SytaVan.NTSLabel()
        Me.edTb_conribo = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conribo = New SytaVan.NTSLabel()
        Me.lbXx_conomag = New SytaVan.NTSLabel()
        Me.edTb_conomag = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conomag = New SytaVan.NTSLabel()
        Me.lbXx_conabpa = New SytaVan.NTSLabel()
        Me.edTb_conabpa = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conabpa = New SytaVan.NTSLabel()
        Me.lbXx_conabat = New SytaVan.NTSLabel()
        Me.edTb_conabat = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conabat = New SytaVan.NTSLabel()
        Me.lbXx_concas = New SytaVan.NTSLabel()
        Me.edTb_concas = New SytaVan.NTSTextBoxNum()
        Me.lbTb_concas = New SytaVan.NTSLabel()
        Me.NtsTabPage3 = New SytaVan.NTSTabPage()
        Me.pnPeve3 = New SytaVan.NTSPanel()
        Me.fraFrame1 = New SytaVan.NTSGroupBox()
        Me.ckTb_vdatora = New SytaVan.NTSCheckBox()
        Me.ckTb_vscorpo = New SytaVan.NTSCheckBox()
        Me.lbTb_vacurad = New SytaVan.NTSLabel()
        Me.cbTb_vacurad = New SytaVan.NTSComboBox()
        Me.lbXx_vcautra = New SytaVan.NTSLabel()
        Me.edTb_vcautra = New SytaVan.NTSTextBoxNum()
        Me.lbTb_vcautra = New SytaVan.NTSLabel()
        Me.edTb_vlistin = New SytaVan.NTSTextBoxNum()
        Me.lbTb_vlistin = New SytaVan.NTSLabel()
        Me.lbXx_vcaumag = New SytaVan.NTSLabel()
        Me.edTb_vcaumag = New SytaVan.NTSTextBoxNum()
        Me.lbTb_vcaumag = New SytaVan.NTSLabel()
        Me.lbXx_vmagazz = New SytaVan.NTSLabel()
        Me.edTb_vmagazz = New SytaVan.NTSTextBoxNum()
        Me.lbTb_vmagazz = New SytaVan.NTSLabel()
        Me.lbXx_vcontro = New SytaVan.NTSLabel()
        Me.edTb_vcontro = New SytaVan.NTSTextBoxNum()
        Me.lbTb_vcontro = New SytaVan.NTSLabel()
        Me.lbXx_vtipobf = New SytaVan.NTSLabel()
        Me.edTb_vtipobf = New SytaVan.NTSTextBoxNum()
        Me.lbTb_vtipobf = New SytaVan.NTSLabel()
        Me.NtsTabPage4 = New SytaVan.NTSTabPage()
        Me.pnPeve4 = New SytaVan.NTSPanel()
        Me.lbXx_caurfriep = New SytaVan.NTSLabel()
        Me.edTb_caurfriep = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfriep = New SytaVan.NTSLabel()
        Me.lbXx_caurfnonp = New SytaVan.NTSLabel()
        Me.edTb_caurfnonp = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfnonp = New SytaVan.NTSLabel()
        Me.lbXx_caurfparp = New SytaVan.NTSLabel()
        Me.edTb_caurfparp = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfparp = New SytaVan.NTSLabel()
        Me.lbXx_caurfincp = New SytaVan.NTSLabel()
        Me.edTb_caurfincp = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfincp = New SytaVan.NTSLabel()
        Me.lbXx_caurfriec = New SytaVan.NTSLabel()
        Me.edTb_caurfriec = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfriec = New SytaVan.NTSLabel()
        Me.lbXx_caurfnonc = New SytaVan.NTSLabel()
        Me.edTb_caurfnonc = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfnonc = New SytaVan.NTSLabel()
        Me.lbXx_caurfparc = New SytaVan.NTSLabel()
        Me.edTb_caurfparc = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfparc = New SytaVan.NTSLabel()
        Me.lbXx_caurfincc = New SytaVan.NTSLabel()
        Me.edTb_caurfincc = New SytaVan.NTSTextBoxNum()
        Me.lbTb_caurfincc = New SytaVan.NTSLabel()
        Me.lbXx_conivrfp = New SytaVan.NTSLabel()
        Me.edTb_conivrfp = New SytaVan.NTSTextBoxNum()
        Me.lbTb_conivrfp = New SytaVan.NTSLabel()
        Me.lbXx_concrrfp = New SytaVan.NTSLabel()
        Me.edTb_concrrfp = New SytaVan.NTSTextBoxNum()
        Me.lbTb_concrrfp = New SytaVan.NTSLabel()
        Me.lbXx_concrrfc = New SytaVan.NTSLabel()
        Me.edTb_concrrfc = New SytaVan.NTSTextBoxNum()
        Me.lbTb_concrrfc = New SytaVan.NTSLabel()
        Me.NtsTabPage5 = New SytaVan.NTSTabPage()
        Me.NtsPanel1 = New SytaVan.NTSPanel()
        Me.lbXx_tipobfrkq = New SytaVan.NTSLabel()
        Me.edTb_tipobfrkq = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrkq = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrkr = New SytaVan.NTSLabel()
        Me.edTb_tipobfrkr = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrkr = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrks = New SytaVan.NTSLabel()
        Me.edTb_tipobfrks = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrks = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrkn = New SytaVan.NTSLabel()
        Me.edTb_tipobfrkn = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrkn = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrkf = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrki = New SytaVan.NTSLabel()
        Me.edTb_tipobfrki = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrki = New SytaVan.NTSLabel()
        Me.edTb_tipobfrkf = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrkf = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrke = New SytaVan.NTSLabel()
        Me.edTb_tipobfrke = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrke = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrkc = New SytaVan.NTSLabel()
        Me.edTb_tipobfrkc = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrkc = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrkb = New SytaVan.NTSLabel()
        Me.edTb_tipobfrkb = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrkb = New SytaVan.NTSLabel()
        Me.lbXx_tipobfrka = New SytaVan.NTSLabel()
        Me.edTb_tipobfrka = New SytaVan.NTSTextBoxNum()
        Me.lbTb_tipobfrka = New SytaVan.NTSLabel()
        Me.edXx_vlistin = New SytaVan.NTSLabel()
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabPeve, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPeve.SuspendLayout()
        Me.NtsTabPage1.SuspendLayout()
        CType(Me.pnPeve1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPeve1.SuspendLayout()
        CType(Me.edTb_ivainc3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_datfinivainc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_ivainc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_datfinivainc3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caustib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_ivainc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_iva15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caustom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caucorr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_cauinc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caunoaf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caunoac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_cauemfs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_cauemft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage2.SuspendLayout()
        CType(Me.pnPeve2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPeve2.SuspendLayout()
        CType(Me.edTb_contimba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conclpriv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_concauz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conriac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conriin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conribo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conomag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conabpa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conabat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_concas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage3.SuspendLayout()
        CType(Me.pnPeve3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPeve3.SuspendLayout()
        CType(Me.fraFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFrame1.SuspendLayout()
        CType(Me.ckTb_vdatora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTb_vscorpo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTb_vacurad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_vcautra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_vlistin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_vcaumag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_vmagazz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_vcontro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_vtipobf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage4.SuspendLayout()
        CType(Me.pnPeve4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPeve4.SuspendLayout()
        CType(Me.edTb_caurfriep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caurfnonp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caurfparp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caurfincp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caurfriec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caurfnonc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caurfparc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_caurfincc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_conivrfp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_concrrfp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_concrrfc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage5.SuspendLayout()
        CType(Me.NtsPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsPanel1.SuspendLayout()
        CType(Me.edTb_tipobfrkq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrkr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrkn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrki.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrkf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrkc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrkb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edTb_tipobfrka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.Color.Red
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.Color.Black
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
        '
        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbSalva, Me.tlbRipristina, Me.tlbZoom, Me.tlbGuida, Me.tlbEsci})
        Me.NtsBarManager1.MaxItemId = 5
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Glyph = CType(resources.GetObject("tlbSalva.Glyph"), System.Drawing.Image)
        Me.tlbSalva.Id = 0
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Glyph = CType(resources.GetObject("tlbRipristina.Glyph"), System.Drawing.Image)
        Me.tlbRipristina.Id = 1
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
        Me.tlbZoom.Id = 2
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.Id = 3
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.Id = 4
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'tabPeve
        '
        Me.tabPeve.Location = New System.Drawing.Point(7, 34)
        Me.tabPeve.Name = "tabPeve"
        Me.tabPeve.SelectedTabPage = Me.NtsTabPage1
        Me.tabPeve.Size = New System.Drawing.Size(724, 309)
        Me.tabPeve.TabIndex = 1
        Me.tabPeve.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.NtsTabPage1, Me.NtsTabPage2, Me.NtsTabPage3, Me.NtsTabPage4, Me.NtsTabPage5})
        Me.tabPeve.Text = "NtsTabControl1"
        '
        'NtsTabPage1
        '
        Me.NtsTabPage1.AllowDrop = True
        Me.NtsTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.NtsTabPage1.Appearance.Header.Options.UseFont = True
        Me.NtsTabPage1.Controls.Add(Me.pnPeve1)
        Me.NtsTabPage1.Enable = True
        Me.NtsTabPage1.Name = "NtsTabPage1"
        Me.NtsTabPage1.Size = New System.Drawing.Size(715, 279)
        Me.NtsTabPage1.Text = "Pagina &1"
        '
        'pnPeve1
        '
        Me.pnPeve1.AllowDrop = True
        Me.pnPeve1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPeve1.Appearance.Options.UseBackColor = True
        Me.pnPeve1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPeve1.Controls.Add(Me.lbTb_ivainc3)
        Me.pnPeve1.Controls.Add(Me.lbXx_ivainc3)
        Me.pnPeve1.Controls.Add(Me.edTb_ivainc3)
        Me.pnPeve1.Controls.Add(Me.edTb_datfinivainc2)
        Me.pnPeve1.Controls.Add(Me.lbXx_ivainc2)
        Me.pnPeve1.Controls.Add(Me.edTb_ivainc2)
        Me.pnPeve1.Controls.Add(Me.lbTb_ivainc2)
        Me.pnPeve1.Controls.Add(Me.edTb_datfinivainc3)
        Me.pnPeve1.Controls.Add(Me.lbTb_caustib)
        Me.pnPeve1.Controls.Add(Me.lbXx_caustib)
        Me.pnPeve1.Controls.Add(Me.edTb_caustib)
        Me.pnPeve1.Controls.Add(Me.lbXx_ivainc)
        Me.pnPeve1.Controls.Add(Me.edTb_ivainc)
        Me.pnPeve1.Controls.Add(Me.lbTb_ivainc)
        Me.pnPeve1.Controls.Add(Me.lbXx_iva15)
        Me.pnPeve1.Controls.Add(Me.edTb_iva15)
        Me.pnPeve1.Controls.Add(Me.lbTb_iva15)
        Me.pnPeve1.Controls.Add(Me.lbXx_caustom)
        Me.pnPeve1.Controls.Add(Me.edTb_caustom)
        Me.pnPeve1.Controls.Add(Me.lbTb_caustom)
        Me.pnPeve1.Controls.Add(Me.lbXx_caucorr)
        Me.pnPeve1.Controls.Add(Me.edTb_caucorr)
        Me.pnPeve1.Controls.Add(Me.lbTb_caucorr)
        Me.pnPeve1.Controls.Add(Me.lbXx_cauinc)
        Me.pnPeve1.Controls.Add(Me.edTb_cauinc)
        Me.pnPeve1.Controls.Add(Me.lbTb_Cauinc)
        Me.pnPeve1.Controls.Add(Me.lbXx_caunoaf)
        Me.pnPeve1.Controls.Add(Me.edTb_caunoaf)
        Me.pnPeve1.Controls.Add(Me.lbTb_caunoaf)
        Me.pnPeve1.Controls.Add(Me.lbXx_caunoac)
        Me.pnPeve1.Controls.Add(Me.edTb_caunoac)
        Me.pnPeve1.Controls.Add(Me.lbTb_caunoac)
        Me.pnPeve1.Controls.Add(Me.lbXx_cauemfs)
        Me.pnPeve1.Controls.Add(Me.edTb_cauemfs)
        Me.pnPeve1.Controls.Add(Me.lbTb_cauemfs)
        Me.pnPeve1.Controls.Add(Me.lbXx_cauemft)
        Me.pnPeve1.Controls.Add(Me.edTb_cauemft)
        Me.pnPeve1.Controls.Add(Me.lbTb_cauemft)
        Me.pnPeve1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPeve1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPeve1.Location = New System.Drawing.Point(0, 0)
        Me.pnPeve1.Name = "pnPeve1"
        Me.pnPeve1.NTSActiveTrasparency = True
        Me.pnPeve1.Size = New System.Drawing.Size(715, 279)
        Me.pnPeve1.TabIndex = 0
        Me.pnPeve1.Text = "NtsPanel1"
        '
        'lbTb_ivainc3
        '
        Me.lbTb_ivainc3.AutoSize = True
        Me.lbTb_ivainc3.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_ivainc3.Location = New System.Drawing.Point(13, 226)
        Me.lbTb_ivainc3.Name = "lbTb_ivainc3"
        Me.lbTb_ivainc3.NTSDbField = ""
        Me.lbTb_ivainc3.Size = New System.Drawing.Size(180, 13)
        Me.lbTb_ivainc3.TabIndex = 125
        Me.lbTb_ivainc3.Text = "Codice Iva spese piede 3 / prima del"
        Me.lbTb_ivainc3.Tooltip = ""
        Me.lbTb_ivainc3.UseMnemonic = False
        '
        'lbXx_ivainc3
        '
        Me.lbXx_ivainc3.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_ivainc3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_ivainc3.Location = New System.Drawing.Point(311, 223)
        Me.lbXx_ivainc3.Name = "lbXx_ivainc3"
        Me.lbXx_ivainc3.NTSDbField = ""
        Me.lbXx_ivainc3.Size = New System.Drawing.Size(290, 20)
        Me.lbXx_ivainc3.TabIndex = 124
        Me.lbXx_ivainc3.Tooltip = ""
        Me.lbXx_ivainc3.UseMnemonic = False
        '
        'edTb_ivainc3
        '
        Me.edTb_ivainc3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_ivainc3.Location = New System.Drawing.Point(236, 223)
        Me.edTb_ivainc3.Name = "edTb_ivainc3"
        Me.edTb_ivainc3.NTSDbField = ""
        Me.edTb_ivainc3.NTSFormat = "0"
        Me.edTb_ivainc3.NTSForzaVisZoom = False
        Me.edTb_ivainc3.NTSOldValue = ""
        Me.edTb_ivainc3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_ivainc3.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_ivainc3.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_ivainc3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_ivainc3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_ivainc3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_ivainc3.Properties.AutoHeight = False
        Me.edTb_ivainc3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_ivainc3.Properties.MaxLength = 65536
        Me.edTb_ivainc3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_ivainc3.Size = New System.Drawing.Size(69, 20)
        Me.edTb_ivainc3.TabIndex = 123
        Me.edTb_ivainc3.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_ivainc3.TextInt = 0
        '
        'edTb_datfinivainc2
        '
        Me.edTb_datfinivainc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_datfinivainc2.EditValue = "17/09/2011"
        Me.edTb_datfinivainc2.Location = New System.Drawing.Point(607, 201)
        Me.edTb_datfinivainc2.Name = "edTb_datfinivainc2"
        Me.edTb_datfinivainc2.NTSDbField = ""
        Me.edTb_datfinivainc2.NTSForzaVisZoom = False
        Me.edTb_datfinivainc2.NTSOldValue = ""
        Me.edTb_datfinivainc2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_datfinivainc2.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_datfinivainc2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_datfinivainc2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_datfinivainc2.Properties.AutoHeight = False
        Me.edTb_datfinivainc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_datfinivainc2.Properties.MaxLength = 65536
        Me.edTb_datfinivainc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_datfinivainc2.Size = New System.Drawing.Size(90, 20)
        Me.edTb_datfinivainc2.TabIndex = 122
        Me.edTb_datfinivainc2.TextData = New Date(2011, 9, 17, 0, 0, 0, 0)
        '
        'lbXx_ivainc2
        '
        Me.lbXx_ivainc2.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_ivainc2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_ivainc2.Location = New System.Drawing.Point(311, 201)
        Me.lbXx_ivainc2.Name = "lbXx_ivainc2"
        Me.lbXx_ivainc2.NTSDbField = ""
        Me.lbXx_ivainc2.Size = New System.Drawing.Size(290, 20)
        Me.lbXx_ivainc2.TabIndex = 121
        Me.lbXx_ivainc2.Tooltip = ""
        Me.lbXx_ivainc2.UseMnemonic = False
        '
        'edTb_ivainc2
        '
        Me.edTb_ivainc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_ivainc2.Location = New System.Drawing.Point(236, 201)
        Me.edTb_ivainc2.Name = "edTb_ivainc2"
        Me.edTb_ivainc2.NTSDbField = ""
        Me.edTb_ivainc2.NTSFormat = "0"
        Me.edTb_ivainc2.NTSForzaVisZoom = False
        Me.edTb_ivainc2.NTSOldValue = ""
        Me.edTb_ivainc2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_ivainc2.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_ivainc2.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_ivainc2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_ivainc2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_ivainc2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_ivainc2.Properties.AutoHeight = False
        Me.edTb_ivainc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_ivainc2.Properties.MaxLength = 65536
        Me.edTb_ivainc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_ivainc2.Size = New System.Drawing.Size(69, 20)
        Me.edTb_ivainc2.TabIndex = 119
        Me.edTb_ivainc2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_ivainc2.TextInt = 0
        '
        'lbTb_ivainc2
        '
        Me.lbTb_ivainc2.AutoSize = True
        Me.lbTb_ivainc2.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_ivainc2.Location = New System.Drawing.Point(13, 204)
        Me.lbTb_ivainc2.Name = "lbTb_ivainc2"
        Me.lbTb_ivainc2.NTSDbField = ""
        Me.lbTb_ivainc2.Size = New System.Drawing.Size(180, 13)
        Me.lbTb_ivainc2.TabIndex = 120
        Me.lbTb_ivainc2.Text = "Codice Iva spese piede 2 / prima del"
        Me.lbTb_ivainc2.Tooltip = ""
        Me.lbTb_ivainc2.UseMnemonic = False
        '
        'edTb_datfinivainc3
        '
        Me.edTb_datfinivainc3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_datfinivainc3.EditValue = "01/01/1900"
        Me.edTb_datfinivainc3.Location = New System.Drawing.Point(607, 223)
        Me.edTb_datfinivainc3.Name = "edTb_datfinivainc3"
        Me.edTb_datfinivainc3.NTSDbField = ""
        Me.edTb_datfinivainc3.NTSForzaVisZoom = False
        Me.edTb_datfinivainc3.NTSOldValue = ""
        Me.edTb_datfinivainc3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_datfinivainc3.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_datfinivainc3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_datfinivainc3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_datfinivainc3.Properties.AutoHeight = False
        Me.edTb_datfinivainc3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_datfinivainc3.Properties.MaxLength = 65536
        Me.edTb_datfinivainc3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_datfinivainc3.Size = New System.Drawing.Size(90, 20)
        Me.edTb_datfinivainc3.TabIndex = 118
        Me.edTb_datfinivainc3.TextData = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'lbTb_caustib
        '
        Me.lbTb_caustib.AutoSize = True
        Me.lbTb_caustib.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_caustib.Location = New System.Drawing.Point(13, 248)
        Me.lbTb_caustib.Name = "lbTb_caustib"
        Me.lbTb_caustib.NTSDbField = ""
        Me.lbTb_caustib.Size = New System.Drawing.Size(185, 13)
        Me.lbTb_caustib.TabIndex = 117
        Me.lbTb_caustib.Text = "Causale storno incassi su DDT emessi"
        Me.lbTb_caustib.Tooltip = ""
        Me.lbTb_caustib.UseMnemonic = False
        '
        'lbXx_caustib
        '
        Me.lbXx_caustib.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caustib.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caustib.Location = New System.Drawing.Point(311, 245)
        Me.lbXx_caustib.Name = "lbXx_caustib"
        Me.lbXx_caustib.NTSDbField = ""
        Me.lbXx_caustib.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_caustib.TabIndex = 116
        Me.lbXx_caustib.Tooltip = ""
        Me.lbXx_caustib.UseMnemonic = False
        '
        'edTb_caustib
        '
        Me.edTb_caustib.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caustib.Location = New System.Drawing.Point(236, 245)
        Me.edTb_caustib.Name = "edTb_caustib"
        Me.edTb_caustib.NTSDbField = ""
        Me.edTb_caustib.NTSFormat = "0"
        Me.edTb_caustib.NTSForzaVisZoom = False
        Me.edTb_caustib.NTSOldValue = ""
        Me.edTb_caustib.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_caustib.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_caustib.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_caustib.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_caustib.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_caustib.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_caustib.Properties.AutoHeight = False
        Me.edTb_caustib.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_caustib.Properties.MaxLength = 65536
        Me.edTb_caustib.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_caustib.Size = New System.Drawing.Size(69, 20)
        Me.edTb_caustib.TabIndex = 115
        Me.edTb_caustib.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_caustib.TextInt = 0
        '
        'lbXx_ivainc
        '
        Me.lbXx_ivainc.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_ivainc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_ivainc.Location = New System.Drawing.Point(311, 179)
        Me.lbXx_ivainc.Name = "lbXx_ivainc"
        Me.lbXx_ivainc.NTSDbField = ""
        Me.lbXx_ivainc.Size = New System.Drawing.Size(290, 20)
        Me.lbXx_ivainc.TabIndex = 114
        Me.lbXx_ivainc.Tooltip = ""
        Me.lbXx_ivainc.UseMnemonic = False
        '
        'edTb_ivainc
        '
        Me.edTb_ivainc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_ivainc.Location = New System.Drawing.Point(236, 179)
        Me.edTb_ivainc.Name = "edTb_ivainc"
        Me.edTb_ivainc.NTSDbField = ""
        Me.edTb_ivainc.NTSFormat = "0"
        Me.edTb_ivainc.NTSForzaVisZoom = False
        Me.edTb_ivainc.NTSOldValue = ""
        Me.edTb_ivainc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_ivainc.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_ivainc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_ivainc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_ivainc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_ivainc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_ivainc.Properties.AutoHeight = False
        Me.edTb_ivainc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_ivainc.Properties.MaxLength = 65536
        Me.edTb_ivainc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_ivainc.Size = New System.Drawing.Size(69, 20)
        Me.edTb_ivainc.TabIndex = 10
        Me.edTb_ivainc.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_ivainc.TextInt = 0
        '
        'lbTb_ivainc
        '
        Me.lbTb_ivainc.AutoSize = True
        Me.lbTb_ivainc.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_ivainc.Location = New System.Drawing.Point(13, 182)
        Me.lbTb_ivainc.Name = "lbTb_ivainc"
        Me.lbTb_ivainc.NTSDbField = ""
        Me.lbTb_ivainc.Size = New System.Drawing.Size(173, 13)
        Me.lbTb_ivainc.TabIndex = 112
        Me.lbTb_ivainc.Text = "Codice Iva spese piede predefinito"
        Me.lbTb_ivainc.Tooltip = ""
        Me.lbTb_ivainc.UseMnemonic = False
        '
        'lbXx_iva15
        '
        Me.lbXx_iva15.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_iva15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_iva15.Location = New System.Drawing.Point(311, 157)
        Me.lbXx_iva15.Name = "lbXx_iva15"
        Me.lbXx_iva15.NTSDbField = ""
        Me.lbXx_iva15.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_iva15.TabIndex = 111
        Me.lbXx_iva15.Tooltip = ""
        Me.lbXx_iva15.UseMnemonic = False
        '
        'edTb_iva15
        '
        Me.edTb_iva15.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_iva15.Location = New System.Drawing.Point(236, 157)
        Me.edTb_iva15.Name = "edTb_iva15"
        Me.edTb_iva15.NTSDbField = ""
        Me.edTb_iva15.NTSFormat = "0"
        Me.edTb_iva15.NTSForzaVisZoom = False
        Me.edTb_iva15.NTSOldValue = ""
        Me.edTb_iva15.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edTb_iva15.Properties.Appearance.Options.UseBackColor = True
        Me.edTb_iva15.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_iva15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_iva15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_iva15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_iva15.Properties.AutoHeight = False
        Me.edTb_iva15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_iva15.Properties.MaxLength = 65536
        Me.edTb_iva15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_iva15.Size = New System.Drawing.Size(69, 20)
        Me.edTb_iva15.TabIndex = 9
        Me.edTb_iva15.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edTb_iva15.TextInt = 0
        '
        'lbTb_iva15
        '
        Me.lbTb_iva15.AutoSize = True
        Me.lbTb_iva15.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_iva15.Location = New System.Drawing.Point(13, 160)
        Me.lbTb_iva15.Name = "lbTb_iva15"
        Me.lbTb_iva15.NTSDbField = ""
        Me.lbTb_iva15.Size = New System.Drawing.Size(149, 13)
        Me.lbTb_iva15.TabIndex = 109
        Me.lbTb_iva15.Text = "Codice Iva escluso articolo 15"
        Me.lbTb_iva15.Tooltip = ""
        Me.lbTb_iva15.UseMnemonic = False
        '
        'lbXx_caustom
        '
        Me.lbXx_caustom.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_caustom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_caustom.Location = New System.Drawing.Point(311, 135)
        Me.lbXx_caustom.Name = "lbXx_caustom"
        Me.lbXx_caustom.NTSDbField = ""
        Me.lbXx_caustom.Size = New System.Drawing.Size(386, 20)
        Me.lbXx_caustom.TabIndex = 108
        Me.lbXx_caustom.Tooltip = ""
        Me.lbXx_caustom.UseMnemonic = False
        '
        'edTb_caustom
        '
        Me.edTb_caustom.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_caustom.Location = New System.Drawing.Point(236, 135)
        Me.edTb_caustom.Name = "edTb_caustom"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
