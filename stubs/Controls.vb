' STAND-IN for the application framework's controls (the NTS* controls of namespace SytaVan): plain
' WinForms controls with the members the forms use. An editor given a table number by
' NTSSetParamTabe shows the description of its code in the label of its group.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Namespace SytaVan

    Public Class NTSLabel
        Inherits Label

        Public Property NTSDbField As String = ""
        Public Property Tooltip As String = ""
    End Class

    ''' <summary>Text editor of the framework: EditValue is its text, NTSTextDB writes its bound column too.</summary>
    Public Class NTSTextBox
        Inherits TextBox

        Public ReadOnly Property Properties As New EditorProperties
        Public Property NTSDbField As String = ""
        Public Property NTSFormat As String = ""
        Public Property NTSForzaVisZoom As Boolean
        Public Property NTSOldValue As String = ""
        ''' <summary>The menu, caption and lookup table number given by NTSSetParamTabe (0: none).</summary>
        Public Property NTSMenu As CLE__MENU
        Public Property NTSCaption As String = ""
        Public Property NTSTabe As Integer

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing, "", value.ToString)
            End Set
        End Property

        Public Sub NTSSetParamTabe(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal nTabe As Integer)
            NTSMenu = oMenu
            NTSCaption = strCaption
            NTSTabe = nTabe
        End Sub

        Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal bZoom As Boolean)
            NTSMenu = oMenu
            NTSCaption = strCaption
        End Sub

        ''' <summary>Shows in the label of the group (lbXx_ and the suffix) the description of the code.</summary>
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim frm As FRM__CHIL = TryCast(FindForm(), FRM__CHIL)
            If frm Is Nothing OrElse Not NTSTabelle.Tabelle.ContainsKey(NTSTabe) Then Return
            Dim aLabels() As Control = frm.Controls.Find("lbXx_" & Mid(Name, 6), True)
            If aLabels.Length = 0 Then Return
            Dim nCode As Integer = CLN__STD.NTSCInt(Text)
            Dim aTabe() As String = NTSTabelle.Tabelle(NTSTabe)
            Dim dtt As DataTable = If(nCode = 0, New DataTable, NTSTabelle.Lista(NTSMenu.App, aTabe(0), frm.DittaCorrente, aTabe(1), "", nCode.ToString))
            aLabels(0).Text = If(dtt.Rows.Count > 0, dtt.Rows(0)("descr").ToString, "")
        End Sub

        ''' <summary>Puts a value into the field and, at once, into the column it is bound to.</summary>
        Public Property NTSTextDB As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
                For Each oBinding As Binding In DataBindings
                    oBinding.WriteValue()
                Next
            End Set
        End Property
    End Class

    Public Class NTSTextBoxNum
        Inherits NTSTextBox

        Public Property TextInt As Integer
            Get
                Return CLN__STD.NTSCInt(Text)
            End Get
            Set(ByVal value As Integer)
                Text = value.ToString
            End Set
        End Property

        Public Property TextDec As Decimal
            Get
                Return CDec(Val(Text))
            End Get
            Set(ByVal value As Decimal)
                Text = value.ToString(Globalization.CultureInfo.InvariantCulture)
            End Set
        End Property
    End Class

    Public Class NTSTextBoxData
        Inherits NTSTextBox

        Public Property TextData As Date
            Get
                Return Date.ParseExact(Text, "dd/MM/yyyy", Nothing)
            End Get
            Set(ByVal value As Date)
                Text = value.ToString("dd/MM/yyyy")
            End Set
        End Property
    End Class

    ''' <summary>Check box that stores NTSCheckValue when checked and NTSUnCheckValue otherwise.</summary>
    Public Class NTSCheckBox
        Inherits CheckBox

        Public ReadOnly Property Properties As New EditorProperties With {.Owner = Me}
        Public Property NTSDbField As String = ""
        Public Property NTSCheckValue As String = "S"
        Public Property NTSUnCheckValue As String = "N"

        Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal strCheckValue As String, ByVal strUnCheckValue As String)
            NTSCheckValue = strCheckValue
            NTSUnCheckValue = strUnCheckValue
        End Sub
    End Class

    Public Class NTSComboBox
        Inherits ComboBox

        Public ReadOnly Property Properties As New EditorProperties With {.Owner = Me}
        Public Property NTSDbField As String = ""

        Public Sub NTSSetParam(ByVal strCaption As String)
        End Sub
    End Class

    Public Class NTSPanel
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property NTSActiveTrasparency As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class NTSGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property ShowCaption As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class NTSTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private pagSelected As DevExpress.XtraTab.XtraTabPage

        ''' <summary>The page shown; one set before its page is added is shown at EndInit.</summary>
        Public Property SelectedTabPage As DevExpress.XtraTab.XtraTabPage
            Get
                Return TryCast(SelectedTab, DevExpress.XtraTab.XtraTabPage)
            End Get
            Set(ByVal value As DevExpress.XtraTab.XtraTabPage)
                pagSelected = value
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SelectedTab = pagSelected
        End Sub
    End Class

    Public Class NTSTabPage
        Inherits DevExpress.XtraTab.XtraTabPage

        Public Property Enable As Boolean
            Get
                Return Enabled
            End Get
            Set(ByVal value As Boolean)
                Enabled = value
            End Set
        End Property
    End Class

    Public Class NTSBarManager
        Inherits DevExpress.XtraBars.BarManager

        ''' <summary>The form; a child form handles the shortcuts of the items.</summary>
        Public Overrides Property Form As Control
            Get
                Return MyBase.Form
            End Get
            Set(ByVal value As Control)
                MyBase.Form = value
                If TypeOf value Is FRM__CHIL Then CType(value, FRM__CHIL).NTSBarManagers.Add(Me)
            End Set
        End Property
    End Class

    Public Class NTSBar
        Inherits DevExpress.XtraBars.Bar

        ''' <summary>Gives each item of the bar its caption, and its key, as tooltip.</summary>
        Public Sub NTSSetToolTip()
            SetToolTips(LinksPersistInfo)
        End Sub

        Private Shared Sub SetToolTips(ByVal oLinks As List(Of DevExpress.XtraBars.LinkPersistInfo))
            For Each oLink As DevExpress.XtraBars.LinkPersistInfo In oLinks
                Dim oItem As DevExpress.XtraBars.BarItem = oLink.Item
                Dim strTip As String = oItem.Caption
                If oItem.ItemShortcut IsNot Nothing Then strTip &= " (" & New KeysConverter().ConvertToString(oItem.ItemShortcut.Key) & ")"
                For Each oButton As ToolStripItem In oItem.Buttons
                    oButton.ToolTipText = strTip
                Next
                If TypeOf oItem Is DevExpress.XtraBars.BarSubItem Then SetToolTips(CType(oItem, DevExpress.XtraBars.BarSubItem).LinksPersistInfo)
            Next
        End Sub
    End Class

    Friend Module NTSGlyph
        ''' <summary>The image of file strPath when it exists, else imgGlyph.</summary>
        Friend Function Load(ByVal strPath As String, ByVal imgGlyph As Image) As Image
            strPath = strPath.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Return If(strPath <> "" AndAlso IO.File.Exists(strPath), Image.FromFile(strPath), imgGlyph)
        End Function
    End Module

    Public Class NTSBarButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem

        Private strGlyphPath As String = ""

        Public Property GlyphPath As String
            Get
                Return strGlyphPath
            End Get
            Set(ByVal value As String)
                strGlyphPath = value
                Glyph = NTSGlyph.Load(value, Glyph)
            End Set
        End Property
    End Class

    Public Class NTSBarMenuItem
        Inherits NTSBarButtonItem

        Public Property NTSIsCheckBox As Boolean
    End Class

    Public Class NTSBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem

        Private strGlyphPath As String = ""

        Public Property GlyphPath As String
            Get
                Return strGlyphPath
            End Get
            Set(ByVal value As String)
                strGlyphPath = value
                Glyph = NTSGlyph.Load(value, Glyph)
            End Set
        End Property
    End Class

End Namespace
