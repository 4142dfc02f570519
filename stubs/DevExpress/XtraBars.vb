' Stand-in for DevExpress.XtraBars (bar items with ItemClick, item links, enums), XtraBars.Docking2010
' (DocumentManager over the MDI children), XtraBars.Navigation (TabPane on TabControl) and XtraBars.Helpers,
' written from the calls in src/ on plain WinForms. The ribbon and status bar that show the items are in Ribbon.vb.
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility : Always : Never : End Enum
    Public Enum BarItemLinkAlignment : [Default] : Left : Right : End Enum
    Public Enum BarButtonStyle : [Default] : DropDown : End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    ''' <summary>A command. Every control that shows it (ribbon button, menu entry, status-bar label) is kept
    ''' in step with Caption, Visibility and Enabled, and clicking it raises ItemClick with the item.</summary>
    Public Class BarItem
        Inherits DxComponent
        Public Event ItemClick As ItemClickEventHandler
        Friend ReadOnly Views As New List(Of Object)
        Private _caption As String, _visibility As BarItemVisibility, _enabled As Boolean = True
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : UpdateViews()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value : UpdateViews()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : UpdateViews()
            End Set
        End Property
        Public Property Id As Integer
        ''' <summary>
        ''' Glyph, the image settings, RibbonStyle, Hint and Description are only stored:
        ''' UpdateViews passes just Caption, Visibility and Enabled to the views, so no view shows
        ''' an image or tooltip, unlike DevExpress.
        ''' </summary>
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public ReadOnly Property ImageUri As New DxImageUri
        Public Property ImageIndex As Integer
        Public Property LargeImageIndex As Integer
        Public Property RibbonStyle As RibbonItemStyles
        Public Property AccessibleName As String
        Public Property AccessibleDescription As String
        Public Property Description As String
        Public Property Hint As String
        Public Property Alignment As BarItemLinkAlignment
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public ReadOnly Property ItemAppearance As New StateAppearances

        ''' <summary>Raises ItemClick as a click on the item does.</summary>
        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub
        Friend Sub OnClick(link As BarItemLink)
            If Enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub
        Friend Sub AddView(view As Object)
            Views.Add(view) : UpdateViews()
        End Sub
        Friend Sub UpdateViews()
            Views.RemoveAll(Function(v) If(TypeOf v Is Control, DirectCast(v, Control).IsDisposed, DirectCast(v, ToolStripItem).IsDisposed))
            Dim show = Visibility <> BarItemVisibility.Never
            For Each v In Views
                If TypeOf v Is Control Then
                    Dim c = DirectCast(v, Control)
                    c.Text = Caption : c.Visible = show : c.Enabled = Enabled
                Else
                    Dim t = DirectCast(v, ToolStripItem)
                    t.Text = Caption : t.Available = show : t.Enabled = Enabled
                End If
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property ButtonStyle As BarButtonStyle
        Public Property ActAsDropDown As Boolean
        Public Property DropDownEnabled As Boolean
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
    End Class

    ''' <summary>A sub-menu: its links (LinksPersistInfo) show as the entries under it.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New DxList(Of LinkPersistInfo)
        Friend Iterator Function SubLinks() As IEnumerable(Of BarItemLink)
            For Each l In LinksPersistInfo
                Yield New BarItemLink(l.Item, l.BeginGroup)
            Next
        End Function
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem, Optional beginGroup As Boolean = False)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    Public Class BarItemLink
        Friend Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    Public Class BarItemLinkCollection
        Inherits DxList(Of BarItemLink)
        Public Overloads Function Add(item As BarItem, Optional beginGroup As Boolean = False) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            Add(link)
            Return link
        End Function
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem
        Public ReadOnly Property Gallery As New Ribbon.Gallery.GalleryControlGallery
    End Class
End Namespace

Namespace DevExpress.XtraBars.Helpers
    Public NotInheritable Class SkinHelper
        ''' <summary>Fills the gallery with the skins' names; picking one sets that skin.</summary>
        Public Shared Sub InitSkinGallery(gallery As RibbonGalleryBarItem, Optional useDefaultCustomSkins As Boolean = False)
            Dim group As New GalleryItemGroup
            For Each name In LookAndFeel.UserLookAndFeel.Skins.Keys
                group.Items.Add(New GalleryItem With {.Caption = name})
            Next
            gallery.Gallery.Groups.Add(group)
            gallery.Gallery.ItemClicked = Sub(item) LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(item.Caption)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    ''' <summary>Documents are the MDI children of MdiParent, read live.</summary>
    Public Class DocumentManager
        Inherits DxComponent
        Private _view As Views.BaseView, _parent As Form
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public Property MdiParent As Form
            Get
                Return _parent
            End Get
            Set(value As Form)
                _parent = value
                If value IsNot Nothing Then value.IsMdiContainer = True
            End Set
        End Property
        Public Property MenuManager As Object
        Public ReadOnly Property ViewCollection As New DxList(Of Views.BaseView)
        Public Property View As Views.BaseView
            Get
                Return _view
            End Get
            Set(value As Views.BaseView)
                _view = value
                If value IsNot Nothing Then value.Manager = Me
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views
    Public Class BaseDocument
        Friend Sub New(form As Form)
            Me.Form = form
        End Sub
        Public ReadOnly Property Form As Form
        ''' <summary>
        ''' Read-only here and taken from the form's Text; in DevExpress a document's Caption can be
        ''' set.
        ''' </summary>
        Public ReadOnly Property Caption As String
            Get
                Return Form.Text
            End Get
        End Property
    End Class

    Public Class BaseView
        Inherits DxComponent
        Friend Manager As DocumentManager
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' Each read builds a new list of new BaseDocument objects, so adding to it does nothing
        ''' and documents from two reads are never the same object; DevExpress keeps one document
        ''' collection on the view.
        ''' </summary>
        Public ReadOnly Property Documents As IList(Of BaseDocument)
            Get
                Dim list As New List(Of BaseDocument)
                If Manager?.MdiParent IsNot Nothing Then
                    For Each f In Manager.MdiParent.MdiChildren
                        list.Add(New BaseDocument(f))
                    Next
                End If
                Return list
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed
    Public Class DocumentGroupProperties
        Public Property HeaderLocation As XtraTab.TabHeaderLocation
    End Class
    Public Class DocumentProperties
        Public Property AllowFloat As Boolean
        Public Property AllowFloatOnDoubleClick As Boolean
    End Class
    Public Class TabbedView
        Inherits BaseView
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' Both objects are only stored and nothing reads them, so header placement and floating
        ''' are not applied as DevExpress's tabbed view applies them.
        ''' </summary>
        Public ReadOnly Property DocumentGroupProperties As New DocumentGroupProperties
        Public ReadOnly Property DocumentProperties As New DocumentProperties
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
    Public Class NavigationPageBase
        Inherits TabPage
        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

    Public Class TabNavigationPage : Inherits NavigationPageBase : End Class

    ''' <summary>Tabbed pages on TabControl; Pages, SelectedPage and SelectedPageIndex map onto its tabs.</summary>
    Public Class TabPane
        Inherits TabControl
        Public Sub New()
            ' The handler only adds pages missing from TabPages, so a page removed from Pages
            ' stays on the control, unlike DevExpress, where it goes.
            Pages.Changed = Sub()
                                For Each p In Pages
                                    If Not TabPages.Contains(p) Then TabPages.Add(p)
                                Next
                            End Sub
        End Sub
        Public ReadOnly Property Pages As New DxList(Of NavigationPageBase)
        Public Property RegularSize As Size
        Public Property SelectedPage As NavigationPageBase
            Get
                Return TryCast(SelectedTab, NavigationPageBase)
            End Get
            Set(value As NavigationPageBase)
                SelectedTab = value
            End Set
        End Property
        Public Property SelectedPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property
    End Class
End Namespace
