' Stand-in for the DevExpress XtraBars controls used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Partial Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Partial Public Class BarItemImageOptions
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    ''' <summary>A command of a ribbon or menu; each ToolStripItem that shows it is kept in Views.</summary>
    Partial Public Class BarItem
        Inherits Component
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Friend ReadOnly Views As New List(Of ToolStripItem)
        Friend Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Event ItemClick As ItemClickEventHandler

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property AccessibleName As String
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                For Each v In Views
                    v.Text = _caption
                Next
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each v In Views
                    v.Enabled = value
                Next
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                For Each v In Views
                    v.Available = IsShown
                Next
            End Set
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        Friend ReadOnly Links As New List(Of BarItemLink)

        ''' <summary>Raises ItemClick of the item, then of the ribbon that owns it.</summary>
        Public Sub PerformClick()
            OnClick(If(Links.Count > 0, Links(0), Nothing))
        End Sub

        Friend Overridable Sub OnClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            Dim rib = Ribbon
            If rib Is Nothing AndAlso link IsNot Nothing Then rib = link.Ribbon
            If rib IsNot Nothing Then rib.RaiseItemClick(e)
        End Sub

        Friend Overridable Function CreateView(rib As DevExpress.XtraBars.Ribbon.RibbonControl, link As BarItemLink) As ToolStripItem
            Dim v As New ToolStripMenuItem(_caption)
            AddHandler v.Click, Sub() OnClick(link)
            Return v
        End Function

        Friend Function MakeView(rib As DevExpress.XtraBars.Ribbon.RibbonControl, link As BarItemLink) As ToolStripItem
            Dim v = CreateView(rib, link)
            v.Name = Name
            v.Enabled = _enabled
            v.Available = IsShown
            Views.Add(v)
            Return v
        End Function
    End Class

    Partial Public Class BarButtonItem
        Inherits BarItem
    End Class

    Partial Public Class BarStaticItem
        Inherits BarItem
        Friend Overrides Function CreateView(rib As DevExpress.XtraBars.Ribbon.RibbonControl, link As BarItemLink) As ToolStripItem
            Return New ToolStripLabel(Caption)
        End Function
    End Class

    ''' <summary>An item that hosts an editor; shown by its caption.</summary>
    Partial Public Class BarEditItem
        Inherits BarItem
        ''' <summary>
        ''' Edit is only stored here. The item is drawn through the base CreateView as a plain menu
        ''' entry showing its caption, with no editor. In DevExpress, a BarEditItem shows an
        ''' in-place editor built from this repository item.
        ''' </summary>
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property CaptionAlignment As HorzAlignment
    End Class

    ''' <summary>A drop-down of links.</summary>
    Partial Public Class BarSubItem
        Inherits BarItem
        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Me)
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Friend Overrides Sub OnClick(link As BarItemLink)
        End Sub

        Friend Overrides Function CreateView(rib As DevExpress.XtraBars.Ribbon.RibbonControl, link As BarItemLink) As ToolStripItem
            Dim v As New ToolStripMenuItem(Caption)
            rib.FillDropDown(v.DropDownItems, ItemLinks)
            Return v
        End Function
    End Class

    ''' <summary>One showing of an item in a group, sub-menu or toolbar.</summary>
    Partial Public Class BarItemLink
        Friend Owner As BarItemLinkCollection
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Enabled As Boolean
            Get
                Return Item.Enabled
            End Get
            Set(value As Boolean)
                Item.Enabled = value
            End Set
        End Property
        Friend ReadOnly Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
            Get
                If Owner Is Nothing Then Return Nothing
                Return Owner.Ribbon
            End Get
        End Property
    End Class

    Partial Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Private ReadOnly _owner As Object
        Public Sub New(owner As Object)
            _owner = owner
        End Sub
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l As New BarItemLink(item) With {.BeginGroup = beginGroup}
            MyBase.Add(l)
            Return l
        End Function
        Protected Overrides Sub InsertItem(index As Integer, link As BarItemLink)
            MyBase.InsertItem(index, link)
            link.Owner = Me
            link.Item.Links.Add(link)
            Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim l = Me(index)
            l.Item.Links.Remove(l)
            l.Owner = Nothing
            MyBase.RemoveItem(index)
            Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each l In Me
                l.Item.Links.Remove(l)
                l.Owner = Nothing
            Next
            MyBase.ClearItems()
            Changed()
        End Sub
        Private Sub Changed()
            Dim r = Ribbon
            If r IsNot Nothing Then r.LayoutChanged()
        End Sub
        ''' <summary>The ribbon this collection belongs to, found through its owner.</summary>
        Friend ReadOnly Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
            Get
                If TypeOf _owner Is DevExpress.XtraBars.Ribbon.RibbonControl Then Return _owner
                If TypeOf _owner Is DevExpress.XtraBars.Ribbon.RibbonPageGroup Then Return CType(_owner, DevExpress.XtraBars.Ribbon.RibbonPageGroup).Ribbon
                If TypeOf _owner Is BarItem Then
                    Dim it = CType(_owner, BarItem)
                    If it.Ribbon IsNot Nothing Then Return it.Ribbon
                    For Each l In it.Links
                        If l.Owner IsNot Nothing AndAlso l.Owner IsNot Me Then Return l.Owner.Ribbon
                    Next
                End If
                Return Nothing
            End Get
        End Property
    End Class

    Partial Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>Designer form of a link list: each entry becomes a link of the owner.</summary>
    Partial Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Private ReadOnly _links As BarItemLinkCollection
        Public Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub
        Public Sub AddRange(items As LinkPersistInfo())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, info As LinkPersistInfo)
            MyBase.InsertItem(index, info)
            _links.Add(info.Item)
        End Sub
    End Class

    ''' <summary>A toolbar of a bar manager; its dock column is stored.</summary>
    Partial Public Class Bar
        Public Property DockCol As Integer
    End Class

    ''' <summary>Skin chooser of the ribbon: a menu of skin names; picking one makes it the active skin.</summary>
    Partial Public Class SkinRibbonGalleryBarItem
        Inherits BarItem
        ''' <summary>
        ''' This class's code neither fills nor shows Gallery, and the skins appear instead as a
        ''' drop-down menu built in CreateView. In DevExpress, the gallery itself shows the skins.
        ''' </summary>
        Public ReadOnly Property Gallery As New DevExpress.XtraBars.Ribbon.Gallery.RibbonGallery
        Public ReadOnly Property SkinNames As New List(Of String) From {"WXI", "Seven"}
        Friend Overrides Sub OnClick(link As BarItemLink)
        End Sub
        Friend Overrides Function CreateView(rib As DevExpress.XtraBars.Ribbon.RibbonControl, link As BarItemLink) As ToolStripItem
            Dim v As New ToolStripMenuItem(Caption)
            AddHandler v.DropDownOpening, Sub()
                                              v.DropDownItems.Clear()
                                              Dim active = DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveSkinName
                                              Dim names = SkinNames.ToList()
                                              ' The menu lists only SkinNames, plus the active
                                              ' skin when it is not among them, so with the
                                              ' default list at most three entries appear.
                                              ' DevExpress fills its skin gallery with every
                                              ' registered skin.
                                              If Not String.IsNullOrEmpty(active) AndAlso Not names.Contains(active) Then names.Insert(0, active)
                                              For Each n In names
                                                  Dim name = n
                                                  Dim it As New ToolStripMenuItem(name) With {.Checked = name = active}
                                                  AddHandler it.Click, Sub() DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(name)
                                                  v.DropDownItems.Add(it)
                                              Next
                                          End Sub
            v.DropDownItems.Add(New ToolStripMenuItem(""))
            Return v
        End Function
    End Class

End Namespace
