' Stand-in for the DevExpress tab controls used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    ''' <summary>
    ''' Imitates the DevExpress tab control on top of the WinForms TabControl. XtraTabPageCollection
    ''' holds every page, and each insert, removal, move or PageVisible change calls SyncPages,
    ''' which rebuilds the base control's tab list from the visible pages only. SelectedPageChanged
    ''' goes through FirePageChanged, which compares with the last page it reported, so a change
    ''' seen by both the setter and OnSelectedIndexChanged is announced once.
    ''' </summary>
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)
    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    ''' <summary>
    ''' A TabControl whose TabPages holds every page, shown or not: a page with PageVisible = False keeps
    ''' its place in TabPages but has no tab. SelectedTabPage/SelectedTabPageIndex and SelectedPageChanged
    ''' work on that collection.
    ''' </summary>
    Partial Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _syncing As Boolean
        Private _showHeader As DefaultBoolean = DefaultBoolean.Default
        Private _prev As XtraTabPage
        Private _wanted As XtraTabPage
        Private _defaultItemSize As Size
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property HeaderAutoFill As DefaultBoolean = DefaultBoolean.Default
        Public Property PaintStyleName As String = ""
        Public Property Images As Object
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
            _defaultItemSize = ItemSize
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value Is Nothing OrElse Not value.PageVisible Then Return
                If Not MyBase.TabPages.Contains(value) Then
                    _wanted = value
                    Return
                End If
                _wanted = Nothing
                SelectedTab = value
                FirePageChanged()
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property

        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value
                If value = DefaultBoolean.False Then
                    MyBase.Appearance = TabAppearance.FlatButtons
                    SizeMode = TabSizeMode.Fixed
                    ' With headers off, this stub shrinks the tab strip to one pixel high instead
                    ' of removing it, whereas DevExpress draws no header at all.
                    ItemSize = New Size(0, 1)
                Else
                    MyBase.Appearance = TabAppearance.Normal
                    SizeMode = TabSizeMode.Normal
                    ItemSize = _defaultItemSize
                End If
            End Set
        End Property

        ''' <summary>Gives the base control a tab for each visible page, in the collection's order.</summary>
        Friend Sub SyncPages()
            If _syncing Then Return
            _syncing = True
            Dim sel = SelectedTab
            Try
                Dim wanted = TabPages.Where(Function(p) p.PageVisible).Cast(Of TabPage)().ToList()
                Dim same = wanted.Count = MyBase.TabPages.Count
                If same Then
                    For i = 0 To wanted.Count - 1
                        If MyBase.TabPages(i) IsNot wanted(i) Then same = False
                    Next
                End If
                If Not same Then
                    MyBase.TabPages.Clear()
                    For Each p In wanted
                        MyBase.TabPages.Add(p)
                    Next
                    If sel IsNot Nothing AndAlso wanted.Contains(sel) Then SelectedTab = sel
                End If
                If _wanted IsNot Nothing AndAlso wanted.Contains(_wanted) Then
                    SelectedTab = _wanted
                    _wanted = Nothing
                End If
            Finally
                _syncing = False
            End Try
            FirePageChanged()
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            If _syncing Then Return
            Dim a As New TabPageChangingEventArgs(SelectedTabPage, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, a)
            If a.Cancel Then e.Cancel = True
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not _syncing Then FirePageChanged()
        End Sub

        Private Sub FirePageChanged()
            Dim cur = SelectedTabPage
            If cur Is _prev Then Return
            Dim prev = _prev
            _prev = cur
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, cur))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _prev = SelectedTabPage
        End Sub

        ''' <summary>
        ''' BeginUpdate and EndUpdate are empty here, so each change between them still runs
        ''' SyncPages at once, whereas DevExpress holds back updates until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub
    End Class

    Partial Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly _owner As XtraTabControl
        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function

        ''' <summary>Moves a page to position newIndex.</summary>
        Public Sub Move(newIndex As Integer, page As XtraTabPage)
            Dim i = IndexOf(page)
            If i < 0 Then Return
            MyBase.RemoveItem(i)
            MyBase.InsertItem(Math.Min(Math.Max(newIndex, 0), Count), page)
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item._owner = _owner
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index)._owner = Nothing
            MyBase.RemoveItem(index)
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.SyncPages()
        End Sub
    End Class

    Partial Public Class XtraTabPage
        Inherits TabPage
        Private _visible As Boolean = True
        Friend _owner As XtraTabControl
        Public ReadOnly Property ImageOptions As New TabPageImageOptions
        Public ReadOnly Property Appearance As New PageAppearance
        Public Property Tooltip As String = ""
        Public Property PageEnabled As Boolean = True

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                If _owner IsNot Nothing Then _owner.SyncPages()
            End Set
        End Property

        Public ReadOnly Property TabControl As XtraTabControl
            Get
                Return _owner
            End Get
        End Property
    End Class

    Partial Public Class TabPageImageOptions
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property SvgImageSize As Size
    End Class

    Partial Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Partial Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
    End Class

    Partial Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Property Cancel As Boolean
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab.ViewInfo
    Partial Public Class XtraTabHitInfo
        Public Property Page As DevExpress.XtraTab.XtraTabPage
    End Class
End Namespace
