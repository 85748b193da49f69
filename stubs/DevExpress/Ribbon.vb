' Stand-in for the DevExpress Ribbon controls used by SyteLio (see README).
Imports System.ComponentModel
Imports System.Xml.Linq
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default] = 0
        Above = 1
        Below = 2
        Hidden = 3
    End Enum

    Public Enum SearchItemPosition
        [Default] = 0
        BottomRightPanel = 1
        OptionsDropDown = 2
    End Enum

    ''' <summary>
    ''' The ribbon, shown as a menu strip: with one visible page its groups' items stand on the strip,
    ''' with more each page is a menu of its groups' items; the quick access toolbar's items follow.
    ''' </summary>
    Partial Public Class RibbonControl
        Inherits MenuStrip
        Implements ISupportInitialize
        Private _init As Integer
        Private _pending As Boolean
        Private ReadOnly _shown As New List(Of BarItem)
        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            Items = New RibbonBarItemCollection(Me)
            Pages = New RibbonPageCollection(Me)
            Toolbar = New RibbonQuickAccessToolbar(Me)
            PageHeaderItemLinks = New BarItemLinkCollection(Me)
            ExpandCollapseItem = New RibbonExpandCollapseItem
            Dock = DockStyle.Top
        End Sub

        Public Shadows ReadOnly Property Items As RibbonBarItemCollection
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property Toolbar As RibbonQuickAccessToolbar
        Public ReadOnly Property ExpandCollapseItem As RibbonExpandCollapseItem
        Public ReadOnly Property PageHeaderItemLinks As BarItemLinkCollection
        Public ReadOnly Property QuickToolbarItemLinks As BarItemLinkCollection
            Get
                Return Toolbar.ItemLinks
            End Get
        End Property
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' These are only stored here, and the strip never reads them. In the library they show or
        ''' hide the ribbon's application, display options, expand/collapse, more-commands buttons
        ''' and the page headers in the form caption.
        ''' </summary>
        Public Property ShowApplicationButton As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowDisplayOptionsMenuButton As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowExpandCollapseButton As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowMoreCommandsButton As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowQatLocationSelector As Boolean = True
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property SearchItemPosition As SearchItemPosition
        ''' <summary>
        ''' This flag is only stored here, so nothing saves or restores the toolbar layout by
        ''' itself. In the library, turning it on makes the ribbon save the layout to
        ''' AutoSaveLayoutToXmlPath and load it back. Here SaveLayoutToXml and RestoreLayoutFromXml
        ''' must be called.
        ''' </summary>
        Public Property AutoSaveLayoutToXml As Boolean
        Public Property AutoSaveLayoutToXmlPath As String = ""
        Private _toolbarLocation As RibbonQuickAccessToolbarLocation
        ''' <summary>
        ''' Only Hidden changes anything in this stub: it drops the toolbar links from the strip and
        ''' turns off the right-click menu. Above and Below both put the links at the strip's end.
        ''' In the library they place the toolbar above or below the ribbon.
        ''' </summary>
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
            Get
                Return _toolbarLocation
            End Get
            Set(value As RibbonQuickAccessToolbarLocation)
                _toolbarLocation = value
                LayoutChanged()
            End Set
        End Property

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init -= 1
            If _init <= 0 Then
                _init = 0
                Rebuild()
            End If
        End Sub

        ''' <summary>Pages, groups or links changed: the strip is rebuilt once, when the ribbon can show it.</summary>
        Friend Sub LayoutChanged()
            If _init > 0 OrElse _pending Then Return
            If IsHandleCreated Then
                _pending = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  _pending = False
                                                  Rebuild()
                                              End Sub))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub

        ''' <summary>Builds the strip's menu items from the visible pages, groups and links.</summary>
        Public Sub Rebuild()
            For Each it In _shown
                it.Views.RemoveAll(Function(v) v.IsDisposed OrElse OwnedBy(v))
            Next
            _shown.Clear()
            SuspendLayout()
            Dim old = MyBase.Items.Cast(Of ToolStripItem)().ToList()
            MyBase.Items.Clear()
            For Each o In old
                o.Dispose()
            Next
            Dim visPages = Pages.Where(Function(p) p.Visible).ToList()
            If visPages.Count = 1 Then
                FillGroups(MyBase.Items, visPages(0))
            Else
                For Each p In visPages
                    Dim m As New ToolStripMenuItem(p.Text) With {.Name = p.Name}
                    FillGroups(m.DropDownItems, p)
                    MyBase.Items.Add(m)
                Next
            End If
            If PageHeaderItemLinks.Count > 0 Then AddLinks(MyBase.Items, PageHeaderItemLinks, True)
            If _toolbarLocation <> RibbonQuickAccessToolbarLocation.Hidden AndAlso Toolbar.ItemLinks.Count > 0 Then
                AddLinks(MyBase.Items, Toolbar.ItemLinks, True)
            End If
            ResumeLayout()
        End Sub

        Private Function OwnedBy(v As ToolStripItem) As Boolean
            Dim o As ToolStrip = v.Owner
            Do While o IsNot Nothing
                If o Is Me Then Return True
                Dim dd = TryCast(o, ToolStripDropDown)
                If dd Is Nothing OrElse dd.OwnerItem Is Nothing Then Return False
                o = dd.OwnerItem.Owner
            Loop
            Return v.Owner Is Nothing
        End Function

        Private Sub FillGroups(target As ToolStripItemCollection, page As RibbonPage)
            Dim first = True
            For Each g In page.Groups
                If Not g.Visible Then Continue For
                AddLinks(target, g.ItemLinks, Not first)
                first = False
            Next
        End Sub

        Friend Sub FillDropDown(target As ToolStripItemCollection, links As BarItemLinkCollection)
            AddLinks(target, links, False)
        End Sub

        Private Sub AddLinks(target As ToolStripItemCollection, links As BarItemLinkCollection, separate As Boolean)
            If separate AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
            For Each l In links
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                Dim v = l.Item.MakeView(Me, l)
                Dim it = l.Item
                If TypeOf it Is BarButtonItem Then AddHandler v.MouseUp, Sub(s, e) If e.Button = MouseButtons.Right Then ShowToolbarMenu(it)
                target.Add(v)
                _shown.Add(l.Item)
            Next
        End Sub

        ''' <summary>Right-click on an item: adds it to or removes it from the quick access toolbar.</summary>
        Private Sub ShowToolbarMenu(item As BarItem)
            If _toolbarLocation = RibbonQuickAccessToolbarLocation.Hidden Then Return
            Dim link = Toolbar.ItemLinks.FirstOrDefault(Function(l) l.Item Is item)
            Dim menu As New ContextMenuStrip
            If link Is Nothing Then
                menu.Items.Add("Adicionar à Barra de Acesso Rápido", Nothing, Sub() Toolbar.ItemLinks.Add(item))
            Else
                menu.Items.Add("Remover da Barra de Acesso Rápido", Nothing, Sub() Toolbar.ItemLinks.Remove(link))
            End If
            menu.Show(Cursor.Position)
        End Sub
    End Class

    Partial Public Class RibbonExpandCollapseItem
        Inherits BarButtonItem
    End Class

    ''' <summary>The ribbon's items: adding one makes the ribbon raise ItemClick for it.</summary>
    Partial Public Class RibbonBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Private ReadOnly _ribbon As RibbonControl
        Public Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            item.Ribbon = _ribbon
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
    End Class

    Partial Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Private ReadOnly _ribbon As RibbonControl
        Public Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, page As RibbonPage)
            MyBase.InsertItem(index, page)
            page.Ribbon = _ribbon
            _ribbon.LayoutChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Ribbon = Nothing
            MyBase.RemoveItem(index)
            _ribbon.LayoutChanged()
        End Sub
    End Class

    Partial Public Class RibbonPage
        Inherits Component
        Private _visible As Boolean = True
        Private _text As String = ""
        Friend Ribbon As RibbonControl
        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property Name As String = ""
        ''' <summary>
        ''' The three appearances are stored but never applied to the page's menu item. In the
        ''' library they style the page header.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearanceSelected As New AppearanceObject
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Ribbon IsNot Nothing Then Ribbon.LayoutChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.LayoutChanged()
            End Set
        End Property
    End Class

    Partial Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Private ReadOnly _page As RibbonPage
        Public Sub New(page As RibbonPage)
            _page = page
        End Sub
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, group As RibbonPageGroup)
            MyBase.InsertItem(index, group)
            group.Page = _page
            If _page.Ribbon IsNot Nothing Then _page.Ribbon.LayoutChanged()
        End Sub
    End Class

    Partial Public Class RibbonPageGroup
        Inherits Component
        Private _visible As Boolean = True
        Friend Page As RibbonPage
        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Me)
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Name As String = ""
        ''' <summary>
        ''' The caption is stored but never shown: groups appear only as separators between their
        ''' items. In the library each group's caption is drawn with the group.
        ''' </summary>
        Public Property Text As String = ""
        Public Property AllowTextClipping As Boolean = True
        Public Property CaptionButtonVisible As DefaultBoolean = DefaultBoolean.Default
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Dim r = Ribbon
                If r IsNot Nothing Then r.LayoutChanged()
            End Set
        End Property
        Friend ReadOnly Property Ribbon As RibbonControl
            Get
                If Page Is Nothing Then Return Nothing
                Return Page.Ribbon
            End Get
        End Property
    End Class

    ''' <summary>Quick access toolbar: its links, saved to and restored from an XML file by item name.</summary>
    Partial Public Class RibbonQuickAccessToolbar
        Private ReadOnly _ribbon As RibbonControl
        Public Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
            ItemLinks = New BarItemLinkCollection(ribbon)
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property ShowCustomizeItem As Boolean = True

        Public Sub SaveLayoutToXml(xmlFile As String)
            Dim doc As New XElement("QuickAccessToolbar",
                ItemLinks.Select(Function(l) New XElement("Item", New XAttribute("Name", l.Item.Name), New XAttribute("BeginGroup", l.BeginGroup))))
            doc.Save(xmlFile)
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
            Dim doc = XElement.Load(xmlFile)
            Dim found As New List(Of Tuple(Of BarItem, Boolean))
            For Each x In doc.Elements("Item")
                Dim it = _ribbon.Items(CStr(x.Attribute("Name")))
                If it IsNot Nothing Then found.Add(Tuple.Create(it, CStr(x.Attribute("BeginGroup")) = "true"))
            Next
            ItemLinks.Clear()
            For Each f In found
                ItemLinks.Add(f.Item1, f.Item2)
            Next
        End Sub
    End Class

    ''' <summary>Items of the application menu (backstage view); their captions are stored.</summary>
    Partial Public Class BackstageViewItemBase
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
    End Class

    Partial Public Class BackstageViewButtonItem
        Inherits BackstageViewItemBase
    End Class

    Partial Public Class BackstageViewTabItem
        Inherits BackstageViewItemBase
    End Class

    Partial Public Class BackstageViewItemSeparator
        Inherits BackstageViewItemBase
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon.Gallery

    ''' <summary>Gallery settings of a ribbon gallery item (skin chooser); stored.</summary>
    Partial Public Class RibbonGallery
        Public Property ColumnCount As Integer = 4
    End Class

    Partial Public Class GalleryControlGallery
        Inherits RibbonGallery
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon.Internal

    ''' <summary>Settings of the ribbon's search box.</summary>
    Partial Public Class RepositoryItemRibbonSearchEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Partial Public Class RibbonControl
        ''' <summary>The page the program brings forward (after login); the strip shows every page's menu.</summary>
        Public Property SelectedPage As RibbonPage
    End Class

End Namespace
