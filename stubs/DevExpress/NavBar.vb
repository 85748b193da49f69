' Stand-in for the DevExpress navigation bar controls used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)
    Public Delegate Sub NavBarGroupEventHandler(sender As Object, e As NavBarGroupEventArgs)

    ''' <summary>
    ''' A panel listing its visible groups, each a header that expands or collapses it, followed by the
    ''' links of its visible items (or its control container). Clicking an enabled link raises the
    ''' item's LinkClicked and then the control's.
    ''' </summary>
    Partial Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize
        Private _init As Integer
        Private _active As NavBarGroup
        Private _expandedWidth As Integer
        Private ReadOnly _generated As New List(Of Control)
        Public ReadOnly Property Groups As NavBarGroupCollection
        Public ReadOnly Property Items As NavItemCollection
        Public ReadOnly Property Appearance As New NavBarAppearances
        Public ReadOnly Property OptionsNavPane As NavPaneOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' View is only stored here, and Relayout always draws the same plain headers and links
        ''' whatever registrator is set. In DevExpress, the view chooses the paint style.
        ''' </summary>
        Public Property View As DevExpress.XtraNavBar.ViewInfo.BaseViewInfoRegistrator
        ''' <summary>
        ''' NavigationPaneMaxVisibleGroups, ShowIcons, PaintStyleName and AllowSelectedLink are only
        ''' stored, and Relayout reads none of them. Unlike DevExpress, they don't limit the group
        ''' buttons, hide icons, change the paint style or keep a clicked link selected in this
        ''' stub.
        ''' </summary>
        Public Property NavigationPaneMaxVisibleGroups As Integer = -1
        Public Property ShowIcons As DefaultBoolean = DefaultBoolean.Default
        Public Property PaintStyleName As String = ""
        Public Property AllowSelectedLink As Boolean
        Public Property SkinExplorerBarViewScrollStyle As Integer
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Public Event ActiveGroupChanged As NavBarGroupEventHandler
        Public Event GroupExpanded As NavBarGroupEventHandler
        Public Event GroupCollapsed As NavBarGroupEventHandler

        Public Sub New()
            Groups = New NavBarGroupCollection(Me)
            Items = New NavItemCollection(Me)
            OptionsNavPane = New NavPaneOptions(Me)
            AutoScroll = True
            BackColor = Color.FromArgb(240, 240, 240)
        End Sub

        ''' <summary>
        ''' This stub has only two borders. NoBorder maps to no WinForms border, and every other
        ''' value maps to FixedSingle. The getter returns Default for any bordered state, so a value
        ''' such as Simple does not read back as it was set. DevExpress keeps each style and draws
        ''' it.
        ''' </summary>
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, DevExpress.XtraEditors.Controls.BorderStyles.Default)
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                MyBase.BorderStyle = If(value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        ''' <summary>
        ''' Setting a new group raises ActiveGroupChanged and rebuilds, but Relayout never reads
        ''' _active. So in this stub the active group neither marks its header nor decides which
        ''' group's content is shown, as it does in the DevExpress navigation pane.
        ''' </summary>
        Public Property ActiveGroup As NavBarGroup
            Get
                Return _active
            End Get
            Set(value As NavBarGroup)
                If value Is _active Then Return
                _active = value
                RaiseEvent ActiveGroupChanged(Me, New NavBarGroupEventArgs(value))
                Relayout()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            If _init = 0 Then Relayout()
        End Sub

        Public Sub BeginUpdate()
            _init += 1
        End Sub

        Public Sub EndUpdate()
            EndInit()
        End Sub

        Friend Sub NavPaneStateChanged(collapsed As Boolean)
            If collapsed Then
                If Width > 40 Then _expandedWidth = Width
                Width = 32
            ElseIf _expandedWidth > 0 Then
                Width = _expandedWidth
            End If
            Relayout()
        End Sub

        ''' <summary>Builds the headers and links again from the groups and items.</summary>
        Friend Sub Relayout()
            If _init > 0 OrElse IsDisposed Then Return
            SuspendLayout()
            Try
                For Each c In _generated
                    Controls.Remove(c)
                    c.Dispose()
                Next
                _generated.Clear()
                ' When the pane is collapsed, every group is skipped and the control becomes an
                ' empty strip 32 pixels wide. The DevExpress collapsed navigation pane still shows
                ' buttons for its groups.
                Dim collapsed = OptionsNavPane.NavPaneState = NavPaneState.Collapsed
                Dim y = AutoScrollPosition.Y
                Dim w = Math.Max(20, ClientSize.Width)
                For Each g In Groups
                    If g.ControlContainer IsNot Nothing Then g.ControlContainer.Visible = False
                    If Not g.Visible OrElse collapsed Then Continue For
                    Dim header As New Label With {.Text = g.Caption, .AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft,
                        .BackColor = Color.FromArgb(220, 220, 220), .Cursor = Cursors.Hand}
                    header.Font = If(Appearance.GroupHeader.Options.UseFont, Appearance.GroupHeader.Font, New Font(Font, FontStyle.Bold))
                    header.SetBounds(0, y, w, 24)
                    header.Text = " " & g.Caption
                    Dim grp = g
                    AddHandler header.Click, Sub() grp.Expanded = Not grp.Expanded
                    AddGenerated(header)
                    y += 25
                    If Not g.Expanded Then Continue For
                    If g.GroupStyle = NavBarGroupStyle.ControlContainer AndAlso g.ControlContainer IsNot Nothing Then
                        Dim h = If(g.GroupClientHeight > 0, g.GroupClientHeight, g.ControlContainer.Height)
                        g.ControlContainer.SetBounds(0, y, w, h)
                        g.ControlContainer.Visible = True
                        g.ControlContainer.BringToFront()
                        y += h + 1
                        Continue For
                    End If
                    For Each l In g.ItemLinks
                        If l.Item Is Nothing OrElse Not l.Item.Visible OrElse Not l.Visible Then Continue For
                        ' Headers and links are text only, and no group or item ImageOptions image
                        ' is ever drawn in this stub. DevExpress shows the small, large or SVG
                        ' images.
                        Dim lnk As New LinkLabel With {.Text = l.Item.Caption, .AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft,
                            .Enabled = l.Item.Enabled AndAlso l.Enabled, .LinkBehavior = LinkBehavior.HoverUnderline}
                        ' Only fonts and an item's fore color are applied here. Hot-tracked,
                        ' pressed, active, disabled and background appearances are stored but
                        ' never read, while DevExpress paints each of these states.
                        If Appearance.Item.Options.UseFont Then lnk.Font = Appearance.Item.Font
                        If l.Item.Appearance.Options.UseFont Then lnk.Font = l.Item.Appearance.Font
                        If l.Item.Appearance.Options.UseForeColor Then lnk.LinkColor = l.Item.Appearance.ForeColor
                        lnk.SetBounds(12, y, Math.Max(w - 12, 8), 24)
                        Dim link = l
                        AddHandler lnk.LinkClicked, Sub() link.PerformClick()
                        AddGenerated(lnk)
                        y += 25
                    Next
                Next
            Finally
                ResumeLayout()
            End Try
        End Sub

        Private Sub AddGenerated(c As Control)
            _generated.Add(c)
            Controls.Add(c)
        End Sub

        Protected Overrides Sub OnResize(eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            Relayout()
        End Sub

        Friend Sub RaiseLinkClicked(e As NavBarLinkEventArgs)
            RaiseEvent LinkClicked(Me, e)
        End Sub

        Friend Sub RaiseLinkPressed(e As NavBarLinkEventArgs)
            RaiseEvent LinkPressed(Me, e)
        End Sub

        Friend Sub RaiseGroupExpanded(g As NavBarGroup)
            If g.Expanded Then RaiseEvent GroupExpanded(Me, New NavBarGroupEventArgs(g)) Else RaiseEvent GroupCollapsed(Me, New NavBarGroupEventArgs(g))
        End Sub
    End Class

    Partial Public Class NavBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarGroup)
        Private ReadOnly _owner As NavBarControl
        Friend Sub New(owner As NavBarControl)
            _owner = owner
        End Sub
        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Public Overloads Function Add() As NavBarGroup
            Dim g As New NavBarGroup
            Add(g)
            Return g
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As NavBarGroup
            Get
                Return Me.FirstOrDefault(Function(g) g.Name = name OrElse g.Caption = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarGroup)
            MyBase.InsertItem(index, item)
            item._owner = _owner
            _owner.Relayout()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.Relayout()
        End Sub
    End Class

    Partial Public Class NavItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItem)
        Private ReadOnly _owner As NavBarControl
        Friend Sub New(owner As NavBarControl)
            _owner = owner
        End Sub
        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Overloads Function Add() As NavBarItem
            Dim i As New NavBarItem
            Add(i)
            Return i
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As NavBarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name OrElse i.Caption = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItem)
            MyBase.InsertItem(index, item)
            item._owner = _owner
        End Sub
    End Class

    Partial Public Class NavBarGroup
        Inherits Component
        Private _caption As String = ""
        Private _expanded As Boolean
        Private _visible As Boolean = True
        Private _style As NavBarGroupStyle = NavBarGroupStyle.Default
        Private _container As NavBarGroupControlContainer
        Friend _owner As NavBarControl
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Hint As String = ""
        Public Property GroupClientHeight As Integer = -1
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceBackground As New AppearanceObject
        Public ReadOnly Property AppearanceHotTracked As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public ReadOnly Property ImageOptions As New NavBarImageOptions
        Public ReadOnly Property ItemLinks As NavLinkCollection

        Public Sub New()
            ItemLinks = New NavLinkCollection(Me)
        End Sub

        Public Sub New(caption As String)
            Me.New()
            _caption = caption
        End Sub

        Public ReadOnly Property NavBar As NavBarControl
            Get
                Return _owner
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                If _owner IsNot Nothing Then _owner.RaiseGroupExpanded(Me)
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property GroupStyle As NavBarGroupStyle
            Get
                Return _style
            End Get
            Set(value As NavBarGroupStyle)
                _style = value
                Changed()
            End Set
        End Property

        Public Property ControlContainer As NavBarGroupControlContainer
            Get
                Return _container
            End Get
            Set(value As NavBarGroupControlContainer)
                _container = value
                Changed()
            End Set
        End Property

        Public Function AddItem() As NavBarItemLink
            Dim i As New NavBarItem
            If _owner IsNot Nothing Then _owner.Items.Add(i)
            Dim l As New NavBarItemLink(i)
            ItemLinks.Add(l)
            Return l
        End Function

        Friend Sub Changed()
            If _owner IsNot Nothing Then _owner.Relayout()
        End Sub
    End Class

    Partial Public Class NavLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)
        Private ReadOnly _group As NavBarGroup
        Friend Sub New(group As NavBarGroup)
            _group = group
        End Sub
        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            Add(l)
            Return l
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItemLink)
            MyBase.InsertItem(index, item)
            item._group = _group
            If item.Item IsNot Nothing AndAlso Not item.Item.Links.Contains(item) Then item.Item.Links.Add(item)
            _group.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim l = Me(index)
            MyBase.RemoveItem(index)
            If l.Item IsNot Nothing Then l.Item.Links.Remove(l)
            _group.Changed()
        End Sub
    End Class

    Partial Public Class NavBarItem
        Inherits Component
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Friend _owner As NavBarControl
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Hint As String = ""
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceHotTracked As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public ReadOnly Property ImageOptions As New NavBarImageOptions
        Public ReadOnly Property Links As New List(Of NavBarItemLink)
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler

        Public Sub New()
        End Sub

        Public Sub New(caption As String)
            _caption = caption
        End Sub

        Public ReadOnly Property NavBar As NavBarControl
            Get
                Return _owner
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                If value = _enabled Then Return
                _enabled = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            Dim owners = Links.Where(Function(l) l.Group IsNot Nothing).Select(Function(l) l.Group.NavBar).Where(Function(n) n IsNot Nothing).Distinct().ToList()
            If _owner IsNot Nothing AndAlso Not owners.Contains(_owner) Then owners.Add(_owner)
            For Each n In owners
                n.Relayout()
            Next
        End Sub

        ''' <summary>Raises LinkClicked as a click on the item's link does (only while the item is enabled).</summary>
        Friend Sub RaiseLinkClicked(link As NavBarItemLink)
            If Not _enabled Then Return
            Dim e As New NavBarLinkEventArgs(link)
            RaiseEvent LinkPressed(Me, e)
            RaiseEvent LinkClicked(Me, e)
            Dim nav = If(link IsNot Nothing AndAlso link.Group IsNot Nothing, link.Group.NavBar, _owner)
            If nav IsNot Nothing Then
                nav.RaiseLinkPressed(e)
                nav.RaiseLinkClicked(e)
            End If
        End Sub
    End Class

    Partial Public Class NavBarItemLink
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Friend _group As NavBarGroup
        Public ReadOnly Property Item As NavBarItem

        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Group As NavBarGroup
            Get
                Return _group
            End Get
        End Property

        Public ReadOnly Property NavBar As NavBarControl
            Get
                Return If(_group Is Nothing, Nothing, _group.NavBar)
            End Get
        End Property

        Public ReadOnly Property Caption As String
            Get
                Return If(Item Is Nothing, "", Item.Caption)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If _group IsNot Nothing Then _group.Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If _group IsNot Nothing Then _group.Changed()
            End Set
        End Property

        Public Sub PerformClick()
            If Item IsNot Nothing AndAlso _enabled AndAlso _visible Then Item.RaiseLinkClicked(Me)
        End Sub
    End Class

    Partial Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public ReadOnly Property Link As NavBarItemLink
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
    End Class

    Partial Public Class NavBarGroupEventArgs
        Inherits EventArgs
        Public ReadOnly Property Group As NavBarGroup
        Public Sub New(group As NavBarGroup)
            Me.Group = group
        End Sub
    End Class

    ''' <summary>The client area of a group whose GroupStyle is ControlContainer.</summary>
    Partial Public Class NavBarGroupControlContainer
        Inherits Panel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property OwnerGroup As NavBarGroup
    End Class

    Partial Public Class NavBarImageOptions
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        Public Property SmallImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property SvgImageSize As Size
    End Class

    Partial Public Class NavBarAppearances
        Public ReadOnly Property Background As New AppearanceObject
        Public ReadOnly Property Button As New AppearanceObject
        Public ReadOnly Property ButtonHotTracked As New AppearanceObject
        Public ReadOnly Property ButtonPressed As New AppearanceObject
        Public ReadOnly Property GroupHeader As New AppearanceObject
        Public ReadOnly Property GroupHeaderActive As New AppearanceObject
        Public ReadOnly Property GroupHeaderHotTracked As New AppearanceObject
        Public ReadOnly Property GroupHeaderPressed As New AppearanceObject
        Public ReadOnly Property GroupBackground As New AppearanceObject
        Public ReadOnly Property Item As New AppearanceObject
        Public ReadOnly Property ItemActive As New AppearanceObject
        Public ReadOnly Property ItemDisabled As New AppearanceObject
        Public ReadOnly Property ItemHotTracked As New AppearanceObject
        Public ReadOnly Property ItemPressed As New AppearanceObject
        Public ReadOnly Property NavigationPaneHeader As New AppearanceObject
        Public ReadOnly Property NavPaneContentButton As New AppearanceObject
    End Class

    Partial Public Class NavPaneOptions
        Private ReadOnly _owner As NavBarControl
        Private _state As NavPaneState = NavPaneState.Expanded
        Friend Sub New(owner As NavBarControl)
            _owner = owner
        End Sub
        ''' <summary>
        ''' ExpandedWidth is only stored. When the pane expands again, it gets back the width
        ''' NavPaneStateChanged saved before collapsing, and only if that width was over 40.
        ''' DevExpress instead uses this value as the width of the expanded pane.
        ''' </summary>
        Public Property ExpandedWidth As Integer
        ''' <summary>
        ''' These options are only stored: no splitter, overflow panel, overflow button, expand
        ''' button or header text is ever drawn in this stub. In DevExpress they switch those parts
        ''' of the navigation pane on or off.
        ''' </summary>
        Public Property ShowSplitter As Boolean = True
        Public Property ShowOverflowPanel As Boolean = True
        Public Property ShowOverflowButton As Boolean = True
        Public Property ShowExpandButton As Boolean = True
        Public Property ShowHeaderText As Boolean = True
        Public Property ShowGroupImageInHeader As Boolean
        Public Property AllowOptionsMenuItem As Boolean
        Public Property NavPaneState As NavPaneState
            Get
                Return _state
            End Get
            Set(value As NavPaneState)
                If value = _state Then Return
                _state = value
                _owner.NavPaneStateChanged(value = NavPaneState.Collapsed)
            End Set
        End Property
    End Class

    Public Enum NavBarGroupStyle
        [Default]
        SmallIconsText
        LargeIconsText
        SmallIconsList
        LargeIconsList
        ControlContainer
    End Enum

    Public Enum NavPaneState
        Expanded
        Collapsed
    End Enum

End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo
    ''' <summary>The look of a NavBarControl (a skin name); the stand-in draws one plain look.</summary>
    Partial Public Class BaseViewInfoRegistrator
        Public Property ViewName As String = ""
        Public Sub New()
        End Sub
        Public Sub New(skinName As String)
            ViewName = skinName
        End Sub
    End Class

    Partial Public Class StandardSkinNavigationPaneViewInfoRegistrator
        Inherits BaseViewInfoRegistrator
        Public Sub New()
        End Sub
        Public Sub New(skinName As String)
            MyBase.New(skinName)
        End Sub
    End Class

    Partial Public Class SkinExplorerBarViewInfoRegistrator
        Inherits BaseViewInfoRegistrator
        Public Sub New()
        End Sub
        Public Sub New(skinName As String)
            MyBase.New(skinName)
        End Sub
    End Class
End Namespace
