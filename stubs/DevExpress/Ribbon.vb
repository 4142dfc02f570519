' Stand-in for DevExpress.XtraBars.Ribbon (RibbonForm, RibbonControl with pages, groups, application menu and
' quick-access toolbar, RibbonStatusBar, Backstage view, gallery and reduce-operation settings), written from the
' calls in src/ on plain WinForms: the ribbon is a ToolStrip of page tabs over a panel of group boxes with buttons,
' the status bar is a StatusStrip, the backstage view a column of buttons beside the selected tab's content.
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon.Gallery

Namespace DevExpress.XtraBars.Ribbon
    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum
    Public Enum ShowPageHeadersMode : [Default] : Hide : End Enum
    Public Enum RibbonQuickAccessToolbarLocation : [Default] : Above : End Enum
    Public Enum RibbonControlColorScheme : [Default] : End Enum
    Public Enum ReduceOperationBehavior : [Default] : UntilAvailable : End Enum
    Public Enum ReduceOperationType : LargeButtons : End Enum

    Public Class ReduceOperation
        Public Property Behavior As ReduceOperationBehavior
        Public Property Group As RibbonPageGroup
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class

    Public Class GalleryItem
        Public Property Caption As String
    End Class

    Public Class GalleryItemGroup
        Public ReadOnly Property Items As New DxList(Of GalleryItem)
    End Class

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        ''' <summary>
        ''' Setting these places nothing in this stub, where DevExpress's RibbonForm merges the
        ''' ribbon into the window caption. AllowFormGlass and AllowDraggingByPageCategory have no
        ''' effect here.
        ''' </summary>
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DefaultBoolean
        Public Property AllowDraggingByPageCategory As DefaultBoolean
    End Class

    Public Class RibbonPage
        Inherits DxComponent
        Friend Ribbon As RibbonControl
        Friend Tab As ToolStripButton, Body As Control
        Private _visible As Boolean = True
        Public Sub New()
            Groups.Changed = Sub() Ribbon?.StructureChanged()
        End Sub
        Public Property Text As String
        Public ReadOnly Property Groups As New DxList(Of RibbonPageGroup)
        ''' <summary>
        ''' ReduceOperations are stored but never read, so groups never collapse as the ribbon
        ''' narrows. DevExpress's ribbon applies these operations when space runs out.
        ''' </summary>
        Public ReadOnly Property ReduceOperations As New DxList(Of ReduceOperation)
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Tab IsNot Nothing Then Tab.Available = value : Tab.Owner?.PerformLayout() : Ribbon.ShowPage()
            End Set
        End Property
    End Class

    Public Class RibbonPageGroup
        Inherits DxComponent
        Friend Ribbon As RibbonControl
        Friend View As Control
        Private _visible As Boolean = True
        Public Sub New()
            ItemLinks.Changed = Sub() Ribbon?.StructureChanged()
        End Sub
        Public Property Text As String
        ''' <summary>
        ''' ShowCaptionButton is ignored, so no caption button appears on the group box, unlike
        ''' DevExpress, which draws one in the group's caption.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If View IsNot Nothing Then View.Visible = value
            End Set
        End Property
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class ApplicationMenu
        Inherits DxComponent
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Ribbon As RibbonControl
        ''' <summary>
        ''' ShowRightPane has no effect; the application menu is a plain drop-down with no right
        ''' pane.
        ''' </summary>
        Public Property ShowRightPane As Boolean
    End Class

    Public Class RibbonMiniToolbar
        Inherits DxComponent
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>The ribbon, docked on top: a header strip (application menu button, quick-access items, one tab
    ''' per visible page, page-header items, a minimize toggle) over the selected page's groups of buttons.
    ''' When Minimized, clicking a tab shows the page until an item is clicked or the tab is clicked again.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private Const BodyHeight As Integer = 116, SmallHeight As Integer = 24, LargeHeight As Integer = 70
        Private ReadOnly header As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top}
        Private ReadOnly body As New Panel With {.Dock = DockStyle.Fill}
        Private initializing, pending, _minimized, popup As Boolean
        Private _selected As RibbonPage
        Private toggle As ToolStripButton

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(body)
            Controls.Add(header)
            Pages.Changed = AddressOf StructureChanged
            Toolbar.ItemLinks.Changed = AddressOf StructureChanged
            PageHeaderItemLinks.Changed = AddressOf StructureChanged
            UpdateHeight()
        End Sub

        Public ReadOnly Property Pages As New DxList(Of RibbonPage)
        Public ReadOnly Property Items As New DxList(Of BarItem)
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection
        ''' <summary>
        ''' ExpandCollapseItem never gets a view in this stub; the minimize toggle that Rebuild adds
        ''' to the header does that job instead.
        ''' </summary>
        Public ReadOnly Property ExpandCollapseItem As BarItem = New BarButtonItem
        Public ReadOnly Property MiniToolbars As New DxList(Of RibbonMiniToolbar)
        Public ReadOnly Property RepositoryItems As New DxList(Of XtraEditors.Repository.RepositoryItem)
        Public Property ApplicationButtonText As String
        ''' <summary>
        ''' ApplicationIcon, Images and LargeImages are never read, so every button in the stub
        ''' shows text only. DevExpress draws the application icon and the item glyphs.
        ''' </summary>
        Public Property ApplicationIcon As Bitmap
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' ShowPageHeadersMode and ToolbarLocation are ignored. Page tabs always show, and
        ''' quick-access items always sit in the header strip after the application button, rather
        ''' than being hidden or moved above the ribbon as DevExpress does.
        ''' </summary>
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property StatusBar As RibbonStatusBar
        Private _appMenu As ApplicationMenu
        Public Property ApplicationButtonDropDownControl As ApplicationMenu
            Get
                Return _appMenu
            End Get
            Set(value As ApplicationMenu)
                _appMenu = value
                If value IsNot Nothing Then value.ItemLinks.Changed = AddressOf StructureChanged
                StructureChanged()
            End Set
        End Property

        Public Property Minimized As Boolean
            Get
                Return _minimized
            End Get
            Set(value As Boolean)
                _minimized = value : popup = False : UpdateHeight()
            End Set
        End Property

        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                _selected = value : ShowPage()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False : Rebuild()
        End Sub

        Friend Sub StructureChanged()
            If initializing Then Return
            If Not IsHandleCreated Then Rebuild() : Return
            If pending Then Return
            pending = True
            BeginInvoke(New MethodInvoker(AddressOf Rebuild))
        End Sub

        Private Sub UpdateHeight()
            Dim open = Not _minimized OrElse popup
            body.Visible = open
            Height = header.PreferredSize.Height + If(open, BodyHeight, 0)
            For Each p In Pages
                If p.Tab IsNot Nothing Then p.Tab.Checked = open AndAlso p Is _selected
            Next
            If toggle IsNot Nothing Then toggle.Text = If(_minimized, ChrW(&H25BC), ChrW(&H25B2))
        End Sub

        Friend Sub ShowPage()
            If _selected Is Nothing OrElse Not _selected.Visible OrElse Not Pages.Contains(_selected) Then _selected = Pages.FirstOrDefault(Function(p) p.Visible)
            For Each p In Pages
                If p.Body IsNot Nothing Then p.Body.Visible = p Is _selected
            Next
            UpdateHeight()
        End Sub

        Private Sub Rebuild()
            pending = False
            Dim old = header.Items.Cast(Of ToolStripItem).ToArray()
            header.Items.Clear()
            For Each i In old
                i.Dispose()
            Next
            For Each c In body.Controls.Cast(Of Control).ToArray()
                c.Dispose()
            Next
            Dim app As New ToolStripDropDownButton(If(String.IsNullOrEmpty(ApplicationButtonText), "App", ApplicationButtonText))
            If _appMenu IsNot Nothing Then AddMenuEntries(app.DropDownItems, _appMenu.ItemLinks)
            header.Items.Add(app)
            For Each l In Toolbar.ItemLinks
                header.Items.Add(ToolButton(l.Item))
            Next
            header.Items.Add(New ToolStripSeparator)
            For Each p In Pages
                p.Ribbon = Me
                p.Tab = New ToolStripButton(p.Text) With {.Available = p.Visible}
                AddHandler p.Tab.Click, Sub() TabClicked(p)
                header.Items.Add(p.Tab)
                p.Body = New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True, .Visible = False}
                For Each g In p.Groups
                    g.Ribbon = Me
                    g.View = BuildGroup(g)
                    p.Body.Controls.Add(g.View)
                Next
                body.Controls.Add(p.Body)
            Next
            toggle = New ToolStripButton With {.Alignment = ToolStripItemAlignment.Right, .ToolTipText = "Minimize / expand the ribbon"}
            AddHandler toggle.Click, Sub() Minimized = Not Minimized
            header.Items.Add(toggle)
            For Each l In PageHeaderItemLinks
                Dim b = ToolButton(l.Item)
                b.Alignment = ToolStripItemAlignment.Right
                header.Items.Add(b)
            Next
            ShowPage()
        End Sub

        Private Sub TabClicked(p As RibbonPage)
            If _minimized Then popup = Not (popup AndAlso p Is _selected)
            _selected = p : ShowPage()
        End Sub

        Private Sub Clicked(item As BarItem)
            If popup Then popup = False : UpdateHeight()
            item.OnClick(Nothing)
        End Sub

        Private Function ToolButton(item As BarItem) As ToolStripItem
            Dim b As ToolStripItem
            If TypeOf item Is BarSubItem Then
                Dim d As New ToolStripDropDownButton
                AddMenuEntries(d.DropDownItems, DirectCast(item, BarSubItem).SubLinks())
                b = d
            Else
                b = New ToolStripButton
                AddHandler b.Click, Sub() Clicked(item)
            End If
            item.AddView(b)
            Return b
        End Function

        Private Sub AddMenuEntries(entries As ToolStripItemCollection, links As IEnumerable(Of BarItemLink))
            For Each l In links
                Dim item = l.Item
                If l.BeginGroup AndAlso entries.Count > 0 Then entries.Add(New ToolStripSeparator)
                Dim m As New ToolStripMenuItem
                If TypeOf item Is BarSubItem Then AddMenuEntries(m.DropDownItems, DirectCast(item, BarSubItem).SubLinks())
                AddHandler m.Click, Sub() Clicked(item)
                item.AddView(m)
                entries.Add(m)
            Next
        End Sub

        ''' <summary>A group box of buttons: large items take a full column, small ones stack three to a column.</summary>
        Private Function BuildGroup(g As RibbonPageGroup) As Control
            ' A link's BeginGroup adds no separator between buttons inside a group here, unlike
            ' DevExpress's ribbon groups. Only menus built by AddMenuEntries honor it.
            Dim box As New GroupBox With {.Text = g.Text, .Height = BodyHeight - 24, .Visible = g.Visible}
            Dim x = 6, colW = 0, row = 0
            For Each l In g.ItemLinks
                Dim item = l.Item
                Dim large = (item.RibbonStyle And RibbonItemStyles.Large) <> 0
                Dim b As New Button With {.FlatStyle = FlatStyle.Flat, .Text = item.Caption}
                b.FlatAppearance.BorderColor = SystemColors.ControlDark
                Dim w = TextRenderer.MeasureText(If(item.Caption, ""), b.Font).Width + 14
                If large Or row = 3 Then x += colW : colW = 0 : row = 0
                If large Then
                    b.Bounds = New Rectangle(x, 16, Math.Max(56, Math.Min(w, 96)), LargeHeight)
                    x += b.Width + 2
                Else
                    b.Bounds = New Rectangle(x, 16 + row * SmallHeight, Math.Max(40, w), SmallHeight - 1)
                    colW = Math.Max(colW, b.Width + 2) : row += 1
                End If
                If TypeOf item Is BarSubItem Then
                    AddHandler b.Click, Sub() MenuFor(DirectCast(item, BarSubItem)).Show(b, 0, b.Height)
                ElseIf TypeOf item Is RibbonGalleryBarItem Then
                    AddHandler b.Click, Sub() GalleryMenu(DirectCast(item, RibbonGalleryBarItem).Gallery).Show(b, 0, b.Height)
                Else
                    AddHandler b.Click, Sub() Clicked(item)
                End If
                item.AddView(b)
                box.Controls.Add(b)
            Next
            box.Width = Math.Max(60, x + colW + 6)
            Return box
        End Function

        Private Function MenuFor(item As BarSubItem) As ContextMenuStrip
            Dim menu As New ContextMenuStrip
            AddMenuEntries(menu.Items, item.SubLinks())
            Return menu
        End Function

        Private Function GalleryMenu(gallery As GalleryControlGallery) As ContextMenuStrip
            Dim menu As New ContextMenuStrip
            For Each i In gallery.Groups.SelectMany(Function(g) g.Items)
                AddHandler menu.Items.Add(i.Caption).Click, Sub() gallery.ItemClicked?.Invoke(i)
            Next
            Return menu
        End Function
    End Class

    ''' <summary>The status bar: static items show as labels, button items as clickable buttons raising ItemClick.</summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip
        Public Sub New()
            ItemLinks.Changed = AddressOf Rebuild
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Ribbon As RibbonControl
        Private Sub Rebuild()
            Dim old = Items.Cast(Of ToolStripItem).ToArray()
            Items.Clear()
            For Each i In old
                i.Dispose()
            Next
            For Each l In ItemLinks
                Dim item = l.Item
                Dim v As ToolStripItem
                If TypeOf item Is BarStaticItem Then
                    v = New ToolStripStatusLabel With {.BorderSides = ToolStripStatusLabelBorderSides.Right}
                Else
                    v = New ToolStripButton
                End If
                AddHandler v.Click, Sub() item.OnClick(l)
                item.AddView(v)
                Items.Add(v)
            Next
        End Sub
    End Class

    ' ---- Backstage view ----
    Public Delegate Sub BackstageViewItemEventHandler(sender As Object, e As BackstageViewItemEventArgs)

    Public Class BackstageViewItemEventArgs
        Inherits EventArgs
        Public Sub New(item As BackstageViewItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BackstageViewItem
    End Class

    Public Class BackstageViewItem
        Inherits DxComponent
        Friend View As Control
        Private _caption As String, _visible As Boolean = True
        ''' <summary>
        ''' Appearance is never read, so colors or fonts set on it never reach the item's button.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If View IsNot Nothing Then View.Text = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If View IsNot Nothing Then View.Visible = value
            End Set
        End Property
    End Class

    Public Class BackstageViewButtonItem
        Inherits BackstageViewItem
        Public Event ItemClick As BackstageViewItemEventHandler
        ''' <summary>Raises ItemClick as a click on the item does.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New BackstageViewItemEventArgs(Me))
        End Sub
    End Class

    Public Class BackstageViewItemSeparator : Inherits BackstageViewItem : End Class

    Public Class BackstageViewTabItem
        Inherits BackstageViewItem
        Public Property ContentControl As BackstageViewClientControl
        Public Property Selected As Boolean
    End Class

    Public Class BackstageViewClientControl : Inherits Panel : End Class

    ''' <summary>A column of item buttons on the left; the selected tab item's content fills the rest.</summary>
    Public Class BackstageViewControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly nav As New FlowLayoutPanel With {.Width = 132, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = SystemColors.ControlDark}
        Private _tab As BackstageViewTabItem
        Public Sub New()
            Controls.Add(nav)
            Items.Changed = AddressOf Rebuild
        End Sub
        Public ReadOnly Property Items As New DxList(Of BackstageViewItem)
        ''' <summary>
        ''' ColorScheme is inert; the navigation column keeps its fixed dark system color whatever
        ''' scheme is set.
        ''' </summary>
        Public Property ColorScheme As RibbonControlColorScheme
        Public Property SelectedTab As BackstageViewTabItem
            Get
                Return _tab
            End Get
            Set(value As BackstageViewTabItem)
                _tab = value
                For Each t In Items.OfType(Of BackstageViewTabItem)()
                    t.Selected = t Is value
                    If t.ContentControl IsNot Nothing Then t.ContentControl.Visible = t.Selected
                Next
                Arrange()
            End Set
        End Property
        Public Property SelectedTabIndex As Integer
            Get
                Return Items.IndexOf(_tab)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Items.Count AndAlso TypeOf Items(value) Is BackstageViewTabItem Then SelectedTab = DirectCast(Items(value), BackstageViewTabItem)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SelectedTab = _tab
        End Sub
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e) : Arrange()
        End Sub
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e) : Arrange()
        End Sub
        Private Sub Arrange()
            nav.SetBounds(0, 0, nav.Width, Height)
            _tab?.ContentControl?.SetBounds(nav.Width, 0, Math.Max(0, Width - nav.Width), Height)
        End Sub
        Private Sub Rebuild()
            For Each c In nav.Controls.Cast(Of Control).ToArray()
                c.Dispose()
            Next
            For Each it In Items
                Dim item = it
                If TypeOf item Is BackstageViewItemSeparator Then
                    item.View = New Label With {.Height = 2, .Width = 124, .BorderStyle = BorderStyle.Fixed3D}
                Else
                    Dim b As New Button With {.Width = 124, .Height = 34, .FlatStyle = FlatStyle.Flat, .Text = item.Caption, .TextAlign = ContentAlignment.MiddleLeft}
                    If TypeOf item Is BackstageViewButtonItem Then
                        AddHandler b.Click, Sub() DirectCast(item, BackstageViewButtonItem).PerformClick()
                    Else
                        AddHandler b.Click, Sub() SelectedTab = DirectCast(item, BackstageViewTabItem)
                    End If
                    item.View = b
                End If
                item.View.Visible = item.Visible
                nav.Controls.Add(item.View)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon.Gallery
    Public Enum ShowScrollBar : [Default] : Hide : End Enum
    Public Class GalleryAppearances
        Public ReadOnly Property ItemCaptionAppearance As New StateAppearances
    End Class
    ''' <summary>A gallery (skin gallery, popup gallery editor): its groups of items, shown by the ribbon as a menu of the
    ''' items' captions; ItemClicked gets the item picked. The other settings are inert.</summary>
    Public Class GalleryControlGallery
        Friend Property ItemClicked As Action(Of GalleryItem)
        Public ReadOnly Property Appearance As New GalleryAppearances
        Public ReadOnly Property Groups As New DxList(Of GalleryItemGroup)
        Public Property AllowFilter As Boolean
        Public Property AllowHoverImages As Boolean
        Public Property AutoFitColumns As Boolean
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property FixedImageSize As Boolean
        Public Property FixedHoverImageSize As Boolean
        Public Property ImageSize As Size
        Public Property ItemImageLayout As Utils.Drawing.ImageLayoutMode
        Public Property ItemImageLocation As Locations
        Public Property ShowGroupCaption As Boolean
        Public Property ShowItemText As Boolean
        Public Property ShowScrollBar As ShowScrollBar
        Public Property StretchItems As Boolean
    End Class
End Namespace
