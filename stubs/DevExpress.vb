' STAND-IN for the DevExpress control suite (commercial, served by no registry). A small working
' replacement over plain System.Windows.Forms, with only the types and members the project's files
' use: a bar manager that shows its bars as a toolbar on its form and raises ItemClick, tab pages,
' and the appearance objects the designers set.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils

    ''' <summary>
    ''' This stub's HorzAlignment lacks the Near and Center members that the DevExpress enumeration
    ''' has.
    ''' </summary>
    Public Enum HorzAlignment
        [Default]
        Far
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>
    ''' Only Flat and UltraFlat exist here, and nothing in this stub paints by Style. In DevExpress
    ''' the enumeration also has skin and 3D styles, and the style changes how controls are drawn.
    ''' </summary>
    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>The Properties of an editor: appearance and editing options, kept as set.</summary>
    Public Class EditorProperties
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New Utils.AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New Utils.AppearanceObject
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public Property MaxLength As Integer
        Public Property DropDownRows As Integer
        ''' <summary>The editor whose caption and text editing these properties set.</summary>
        Public Property Owner As Control

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(ByVal value As String)
                Owner.Text = value
            End Set
        End Property

        Public Property TextEditStyle As Controls.TextEditStyles
            Get
                Return If(CType(Owner, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList, Controls.TextEditStyles.DisableTextEditor, Controls.TextEditStyles.Standard)
            End Get
            Set(ByVal value As Controls.TextEditStyles)
                CType(Owner, ComboBox).DropDownStyle = If(value = Controls.TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New Utils.AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New PageAppearance
    End Class

End Namespace

Namespace DevExpress.XtraBars

    ''' <summary>
    ''' Only None and Top exist. EndInit docks every bar at the top of the form whatever its
    ''' DockStyle, DockRow or DockCol, whereas DevExpress places each bar by these values.
    ''' </summary>
    Public Enum BarDockStyle
        None
        Top
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionInMenu
    End Enum

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys

        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As BarItem

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ''' <summary>A link of a bar or sub item to an item; BeginGroup puts a separator before it.</summary>
    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class BarItem
        Inherits Component

        Private imgGlyph As Image
        ''' <summary>The toolbar buttons and menu entries that show this item.</summary>
        Public ReadOnly Property Buttons As New List(Of ToolStripItem)

        ''' <summary>
        ''' Caption is copied to a button only when EndInit creates the button, so a later change is
        ''' not shown. In DevExpress, changing the caption updates the item's visible links.
        ''' </summary>
        Public Property Caption As String = ""

        Public Property Glyph As Image
            Get
                Return imgGlyph
            End Get
            Set(ByVal value As Image)
                imgGlyph = value
                For Each oButton As ToolStripItem In Buttons
                    oButton.Image = value
                Next
            End Set
        End Property

        Public Property Id As Integer
        ''' <summary>
        ''' The shortcut is only stored and no key press raises ItemClick, unlike a DevExpress bar
        ''' manager, which runs an item's shortcut.
        ''' </summary>
        Public Property ItemShortcut As BarShortcut
        Public Property Name As String = ""
        Public Property Visible As Boolean = True

        Public Event ItemClick As ItemClickEventHandler

        ''' <summary>Raises ItemClick, as a click on the item does.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public Property PaintStyle As BarItemPaintStyle
    End Class

    Public Class OptionsBar
        Public Property AllowQuickCustomization As Boolean
        Public Property DisableClose As Boolean
        Public Property DrawDragBorder As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property Text As String = ""
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New OptionsBar
        ''' <summary>The toolbar that shows this bar on the form, once its manager is initialised.</summary>
        Public Property ToolStrip As ToolStrip
    End Class

    ''' <summary>A docking area of the form; the toolbar itself docks at the top of the form.</summary>
    Public Class BarDockControl
        Inherits Control
    End Class

    ''' <summary>
    ''' Holds the bars and items of a form. At EndInit each bar becomes a ToolStrip docked at the top
    ''' of Form: a click on a button raises the item's ItemClick, a sub item drops down its links.
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Property AllowCustomization As Boolean
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MaxItemId As Integer
        Public Overridable Property Form As Control

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each oBar As Bar In Bars
                If oBar.ToolStrip IsNot Nothing OrElse Form Is Nothing Then Continue For
                oBar.ToolStrip = New ToolStrip With {.Name = oBar.BarName, .Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
                For Each oLink As LinkPersistInfo In oBar.LinksPersistInfo
                    If oLink.BeginGroup Then oBar.ToolStrip.Items.Add(New ToolStripSeparator)
                    oBar.ToolStrip.Items.Add(CreateButton(oLink.Item))
                Next
                Form.Controls.Add(oBar.ToolStrip)
            Next
        End Sub

        Private Function CreateButton(ByVal oItem As BarItem) As ToolStripItem
            Dim oSub As BarSubItem = TryCast(oItem, BarSubItem)
            Dim oButton As ToolStripItem
            If oSub Is Nothing Then
                oButton = New ToolStripButton(oItem.Caption, oItem.Glyph, Sub() oItem.PerformClick())
            Else
                Dim oDrop As New ToolStripDropDownButton(oItem.Caption, oItem.Glyph)
                ' A link's BeginGroup adds no separator inside a drop-down, and a linked sub item
                ' becomes a plain menu entry rather than a nested menu. DevExpress shows both the
                ' separator and the nested menu.
                For Each oLink As LinkPersistInfo In oSub.LinksPersistInfo
                    Dim oLinked As BarItem = oLink.Item
                    Dim oMenuItem As New ToolStripMenuItem(oLinked.Caption, oLinked.Glyph, Sub() oLinked.PerformClick())
                    oLinked.Buttons.Add(oMenuItem)
                    oMenuItem.Name = oLinked.Name
                    oDrop.DropDownItems.Add(oMenuItem)
                Next
                oButton = oDrop
            End If
            oItem.Buttons.Add(oButton)
            oButton.Name = oItem.Name
            oButton.Visible = oItem.Visible
            oButton.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            oButton.TextImageRelation = TextImageRelation.ImageBeforeText
            Return oButton
        End Function
    End Class

End Namespace
