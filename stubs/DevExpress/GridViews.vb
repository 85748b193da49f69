' Stand-in for the DevExpress grid controls used by SyteLio (see README).
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a GridControl's data: the control shows its MainView.</summary>
    Partial Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private _grid As GridControl
        Private _initCount As Integer
        Friend _updateCount As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event DataSourceChanged As EventHandler

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If _grid Is value Then Return
                _grid = value
                If value IsNot Nothing AndAlso Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
                OnGridControlChanged()
            End Set
        End Property

        Friend Overridable Sub OnGridControlChanged()
        End Sub

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then OnEndInit()
        End Sub

        Protected Overridable Sub OnEndInit()
        End Sub

        Public Sub BeginUpdate()
            _updateCount += 1
        End Sub
        Public Sub EndUpdate()
            If _updateCount > 0 Then _updateCount -= 1
            If _updateCount = 0 Then RefreshData()
        End Sub
        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub
        Public Sub EndDataUpdate()
            EndUpdate()
        End Sub
        Public Sub BeginSort()
            BeginUpdate()
        End Sub
        Public Sub EndSort()
            EndUpdate()
        End Sub
        Public Sub CancelUpdate()
            If _updateCount > 0 Then _updateCount -= 1
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Public Sub Focus()
            If _grid IsNot Nothing Then _grid.Focus()
        End Sub

        Public ReadOnly Property IsFocusedView As Boolean
            Get
                Return _grid IsNot Nothing AndAlso _grid.MainView Is Me
            End Get
        End Property

        Public Overridable ReadOnly Property RowCount As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overridable ReadOnly Property DataRowCount As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overridable Sub SaveLayoutToXml(xmlFile As String)
        End Sub

        Public Overridable Sub RestoreLayoutFromXml(xmlFile As String)
        End Sub

        Public Sub ShowPrintPreview()
            If _grid IsNot Nothing Then _grid.ShowPrintPreview()
        End Sub

        Public Sub Print()
            If _grid IsNot Nothing Then _grid.Print()
        End Sub

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub
        Friend Sub RaiseDataSourceChanged()
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Friend Class GroupRowInfo
        Public Level As Integer
        Public Column As GridColumn
        Public Value As Object
        Public Start As Integer
        Public Count As Integer
        Public Key As String
        Public Handle As Integer
    End Class

    ''' <summary>
    ''' A view over a list: the rows it shows are the list's items that pass the filters, in the order
    ''' of the sort (grouping columns first). Row handles 0..DataRowCount-1 are data rows in that order;
    ''' group rows get handles -1, -2, ...; the visible rows are the group rows and the rows of expanded
    ''' groups. The focused row follows the list's CurrencyManager both ways.
    ''' </summary>
    Partial Public Class ColumnView
        Inherits BaseView
        Public Const InvalidRowHandle As Integer = -2147483648
        Private _list As IList
        Private _bindingList As IBindingList
        Private _props As PropertyDescriptorCollection
        Private _cm As CurrencyManager
        Private _rows As New List(Of Integer)
        Private _handleOf As New Dictionary(Of Integer, Integer)
        Private _vis As New List(Of Integer)
        Private _groups As New List(Of GroupRowInfo)
        Private _expanded As New Dictionary(Of String, Boolean)
        Private _dirty As Boolean = True
        Private _resetFocus As Boolean = True
        Private _building As Boolean
        Private _syncing As Boolean
        Private _focused As Integer = InvalidRowHandle
        Private _focusedItem As Object
        Private _focusedColumn As GridColumn
        Private _selected As New List(Of Object)
        Private _activeFilterString As String = ""
        Private _scratch As New Dictionary(Of GridColumn, DataTable)
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property FormatRules As GridFormatRuleCollection
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property ActiveFilter As ViewFilter
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind
        Public ReadOnly Property OptionsBehavior As New ColumnViewOptionsBehavior
        Public Property ViewCaption As String = ""
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event ColumnFilterChanged As EventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
            FormatRules = New GridFormatRuleCollection(Me)
            ActiveFilter = New ViewFilter(Me)
        End Sub

        '----- binding -----

        Friend Overrides Sub OnGridControlChanged()
            Rebind()
        End Sub

        ''' <summary>Takes the grid control's DataSource/DataMember again (and its form's CurrencyManager).</summary>
        Friend Sub Rebind()
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf OnPositionChanged
            _list = Nothing : _bindingList = Nothing : _cm = Nothing : _props = Nothing
            Dim g = GridControl
            _boundContext = If(g Is Nothing, Nothing, g.BindingContext)
            If g IsNot Nothing AndAlso g.MainView Is Me Then
                Dim ds = g.DataSource
                If ds IsNot Nothing AndAlso Not IsDBNull(ds) AndAlso (TypeOf ds Is IList OrElse TypeOf ds Is IListSource) Then
                    Try
                        If g.BindingContext IsNot Nothing Then _cm = TryCast(g.BindingContext(ds, g.DataMember), CurrencyManager)
                    Catch
                        _cm = Nothing
                    End Try
                    If _cm IsNot Nothing Then
                        _list = _cm.List
                    Else
                        _list = TryCast(ListBindingHelper.GetList(ds, g.DataMember), IList)
                    End If
                End If
            End If
            If _list IsNot Nothing Then
                _props = ListBindingHelper.GetListItemProperties(_list)
                _bindingList = TryCast(_list, IBindingList)
                If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
                If _cm IsNot Nothing Then AddHandler _cm.PositionChanged, AddressOf OnPositionChanged
                If Columns.Count = 0 AndAlso Not IsInitializing Then PopulateColumns()
            End If
            _resetFocus = True
            _scratch.Clear()
            InvalidateData()
            RaiseDataSourceChanged()
        End Sub

        Private _boundContext As BindingContext

        Friend ReadOnly Property BoundContext As BindingContext
            Get
                Return _boundContext
            End Get
        End Property

        ''' <summary>Creates a visible column for each field of the data source.</summary>
        Public Sub PopulateColumns()
            If _props Is Nothing Then Return
            Columns.Clear()
            For Each p As PropertyDescriptor In _props
                If GetType(IList).IsAssignableFrom(p.PropertyType) Then Continue For
                Dim c As New GridColumn With {.FieldName = p.Name, .Caption = p.DisplayName, .Name = "col" & p.Name}
                Columns.Add(c)
                c.Visible = True
            Next
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset Then _resetFocus = True
            If e.ListChangedType = ListChangedType.ItemAdded AndAlso _rows.Count = 0 Then _resetFocus = True
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                _props = ListBindingHelper.GetListItemProperties(_list)
                _scratch.Clear()
            End If
            InvalidateData()
        End Sub

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            If _syncing OrElse _building Then Return
            If _list IsNot Nothing AndAlso _list.Count <> _lastListCount Then _dirty = True
            EnsureData()
            Dim h As Integer
            If _cm.Position >= 0 AndAlso _handleOf.TryGetValue(_cm.Position, h) Then SetFocusedRowCore(h, False, True)
        End Sub

        Private _lastListCount As Integer

        ''' <summary>Marks the rows for rebuilding (done at the next read) and tells the control.</summary>
        Friend Sub InvalidateData()
            _dirty = True
            If GridControl IsNot Nothing AndAlso _updateCount = 0 Then GridControl.ViewChanged(Me)
        End Sub

        Friend Sub LayoutChanged()
            If GridControl IsNot Nothing AndAlso _updateCount = 0 Then GridControl.ViewChanged(Me)
        End Sub

        Friend Sub ColumnsChanged()
            _scratch.Clear()
            If Not IsInitializing Then NormalizeVisibleIndexes()
            InvalidateData()
        End Sub

        Public Overrides Sub RefreshData()
            _props = If(_list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(_list))
            If _list IsNot Nothing AndAlso Columns.Count = 0 Then PopulateColumns()
            InvalidateData()
        End Sub

        Protected Overrides Sub OnEndInit()
            NormalizeVisibleIndexes()
            If GridControl IsNot Nothing AndAlso GridControl.MainView Is Me AndAlso _list Is Nothing Then Rebind()
            If Columns.Count = 0 AndAlso _list IsNot Nothing Then PopulateColumns()
            InvalidateData()
        End Sub

        Friend ReadOnly Property DataList As IList
            Get
                Return _list
            End Get
        End Property

        '----- building the rows -----

        Friend Sub EnsureData()
            If _cm Is Nothing AndAlso Not _building AndAlso GridControl IsNot Nothing AndAlso GridControl.MainView Is Me AndAlso GridControl.DataSource IsNot Nothing AndAlso GridControl.BindingContext IsNot _boundContext Then Rebind()
            ' A list that changed its length unannounced (a chained source given another list) is read again, so
            ' no row past its end is shown.
            If _list IsNot Nothing AndAlso _list.Count <> _lastListCount Then _dirty = True
            If _dirty AndAlso Not _building Then Rebuild()
        End Sub

        Private Sub Rebuild()
            _building = True
            Dim prevFocused = _focused
            Dim prevItem = _focusedItem
            Try
                _dirty = False
                _rows.Clear() : _handleOf.Clear() : _vis.Clear() : _groups.Clear()
                _lastListCount = If(_list Is Nothing, 0, _list.Count)
                If _list Is Nothing Then Return
                Dim pass = BuildFilter()
                For i = 0 To _list.Count - 1
                    If pass Is Nothing OrElse pass(_list(i)) Then _rows.Add(i)
                Next
                Dim keys = SortInfo.Where(Function(s) s.Column IsNot Nothing AndAlso s.SortOrder <> ColumnSortOrder.None).ToList()
                If keys.Count > 0 Then
                    Dim vals = keys.Select(Function(k) _rows.Select(Function(r) GetItemValue(_list(r), k.Column)).ToArray()).ToArray()
                    Dim idx = Enumerable.Range(0, _rows.Count).ToArray()
                    Dim cmp As Comparison(Of Integer) =
                        Function(a, b)
                            For k = 0 To keys.Count - 1
                                Dim c = CompareValues(vals(k)(a), vals(k)(b))
                                If c <> 0 Then Return If(keys(k).SortOrder = ColumnSortOrder.Descending, -c, c)
                            Next
                            Return a.CompareTo(b)
                        End Function
                    Array.Sort(idx, cmp)
                    _rows = idx.Select(Function(i) _rows(i)).ToList()
                End If
                For h = 0 To _rows.Count - 1
                    _handleOf(_rows(h)) = h
                Next
                Dim gcols = SortInfo.Take(SortInfo.GroupCount).Select(Function(s) s.Column).Where(Function(c) c IsNot Nothing).ToList()
                If gcols.Count > 0 Then
                    BuildGroups(gcols, 0, 0, _rows.Count, True, "")
                Else
                    _vis.AddRange(Enumerable.Range(0, _rows.Count))
                End If
            Finally
                _building = False
            End Try
            ' the focused row: the CurrencyManager's row, else the same item, else the first row
            Dim newFocus As Integer = InvalidRowHandle
            If _resetFocus Then
                _resetFocus = False
                If prevFocused <> InvalidRowHandle AndAlso IsValidHandle(prevFocused) Then
                    newFocus = prevFocused
                ElseIf _vis.Count > 0 Then
                    newFocus = _vis(0)
                End If
                _focused = InvalidRowHandle
                SetFocusedRowCore(newFocus, True, True)
                Return
            End If
            Dim found As Integer
            If _cm IsNot Nothing AndAlso _cm.Position >= 0 AndAlso _cm.Position < _cm.Count AndAlso _handleOf.TryGetValue(_cm.Position, found) AndAlso (prevFocused >= 0 OrElse prevFocused = InvalidRowHandle) Then
                newFocus = found
            ElseIf prevFocused < 0 AndAlso prevFocused <> InvalidRowHandle AndAlso IsValidHandle(prevFocused) Then
                newFocus = prevFocused
            ElseIf prevItem IsNot Nothing AndAlso _list.IndexOf(prevItem) >= 0 AndAlso _handleOf.TryGetValue(_list.IndexOf(prevItem), found) Then
                newFocus = found
            ElseIf _vis.Count > 0 Then
                newFocus = If(prevFocused >= 0 AndAlso prevFocused < _rows.Count, prevFocused, _vis(0))
            End If
            _focused = If(IsValidHandle(prevFocused), prevFocused, InvalidRowHandle)
            SetFocusedRowCore(newFocus, True, True)
        End Sub

        Private Sub BuildGroups(gcols As List(Of GridColumn), level As Integer, start As Integer, count As Integer, visible As Boolean, path As String)
            Dim col = gcols(level)
            Dim i = start
            While i < start + count
                Dim v = GetItemValue(_list(_rows(i)), col)
                Dim j = i + 1
                While j < start + count AndAlso CompareValues(GetItemValue(_list(_rows(j)), col), v) = 0
                    j += 1
                End While
                Dim g As New GroupRowInfo With {.Level = level, .Column = col, .Value = v, .Start = i, .Count = j - i,
                    .Key = path & "|" & Convert.ToString(v), .Handle = -(_groups.Count + 1)}
                _groups.Add(g)
                Dim exp As Boolean = False
                _expanded.TryGetValue(g.Key, exp)
                If visible Then _vis.Add(g.Handle)
                If level + 1 < gcols.Count Then
                    BuildGroups(gcols, level + 1, i, j - i, visible AndAlso exp, g.Key)
                ElseIf visible AndAlso exp Then
                    For k = i To j - 1
                        _vis.Add(k)
                    Next
                End If
                i = j
            End While
        End Sub

        Friend Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim an = a Is Nothing OrElse IsDBNull(a), bn = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return If(an AndAlso bn, 0, If(an, -1, 1))
            If TypeOf a Is String AndAlso TypeOf b Is String Then Return String.Compare(CStr(a), CStr(b), StringComparison.CurrentCultureIgnoreCase)
            Try
                Return System.Collections.Comparer.Default.Compare(a, b)
            Catch
                Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
            End Try
        End Function

        '----- filtering -----

        ''' <summary>The view's filter text: the column filters and ActiveFilterString joined with And.</summary>
        Public Property ActiveFilterString As String
            Get
                Dim parts As New List(Of String)
                If _activeFilterString <> "" Then parts.Add(_activeFilterString)
                For Each c In Columns
                    If c.FilterInfo.FilterString <> "" Then parts.Add(c.FilterInfo.FilterString)
                Next
                If parts.Count = 1 Then Return parts(0)
                Return String.Join(" And ", parts.Select(Function(p) "(" & p & ")"))
            End Get
            Set(value As String)
                For Each c In Columns
                    If c.FilterInfo.FilterString <> "" Then c.FilterInfo = New ColumnFilterInfo()
                Next
                _activeFilterString = If(value, "")
                InvalidateData()
                RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend ReadOnly Property ViewFilterString As String
            Get
                Return _activeFilterString
            End Get
        End Property

        Public Sub ClearColumnsFilter()
            _activeFilterString = ""
            For Each c In Columns
                If c.FilterInfo.FilterString <> "" Then c.FilterInfo = New ColumnFilterInfo()
            Next
            InvalidateData()
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseColumnFilterChanged()
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Turns the filter text into a DataView row filter and returns a test for list items.</summary>
        Private Function BuildFilter() As Func(Of Object, Boolean)
            Dim f = ActiveFilterString
            If f = "" OrElse _list.Count = 0 Then Return Nothing
            Dim drv = TryCast(_list(0), DataRowView)
            If drv Is Nothing Then Return Nothing
            Try
                Dim dv As New DataView(drv.Row.Table, ToRowFilter(f), "", DataViewRowState.CurrentRows)
                Dim keep As New HashSet(Of DataRow)
                For Each r As DataRowView In dv
                    keep.Add(r.Row)
                Next
                Return Function(o) TypeOf o Is DataRowView AndAlso keep.Contains(CType(o, DataRowView).Row)
            Catch
                Return Nothing
            End Try
        End Function

        Friend Shared Function ToRowFilter(criteria As String) As String
            Dim s = criteria
            s = Regex.Replace(s, "Contains\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "Convert($1, 'System.String') LIKE '%$2%'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "StartsWith\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "Convert($1, 'System.String') LIKE '$2%'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "EndsWith\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "Convert($1, 'System.String') LIKE '%$2'", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "IsNullOrEmpty\(\s*(\[[^\]]+\])\s*\)", "($1 IS NULL OR Convert($1, 'System.String') = '')", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(\[[^\]]+\])\s+Is\s+Null", "$1 IS NULL", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(\[[^\]]+\])\s+Is\s+Not\s+Null", "$1 IS NOT NULL", RegexOptions.IgnoreCase)
            s = s.Replace("==", "=")
            Return s
        End Function

        '----- values -----

        Private Function FindProperty(fieldName As String) As PropertyDescriptor
            If _props Is Nothing OrElse fieldName = "" Then Return Nothing
            Return _props.Find(fieldName, True)
        End Function

        Friend Function GetItemValue(item As Object, col As GridColumn) As Object
            If item Is Nothing OrElse col Is Nothing Then Return Nothing
            If col.UnboundExpression <> "" Then Return EvalUnbound(item, col)
            Return GetItemValue(item, col.FieldName)
        End Function

        Friend Function GetItemValue(item As Object, fieldName As String) As Object
            If item Is Nothing Then Return Nothing
            Dim p = FindProperty(fieldName)
            If p IsNot Nothing Then
                Try
                    Return p.GetValue(item)
                Catch
                    Return Nothing
                End Try
            End If
            Dim c = Columns(fieldName)
            If c IsNot Nothing AndAlso c.UnboundExpression <> "" Then Return EvalUnbound(item, c)
            Return Nothing
        End Function

        Private Function EvalUnbound(item As Object, col As GridColumn) As Object
            Dim drv = TryCast(item, DataRowView)
            If drv Is Nothing Then Return Nothing
            Try
                Dim t As DataTable = Nothing
                If Not _scratch.TryGetValue(col, t) OrElse t Is Nothing Then
                    t = drv.Row.Table.Clone()
                    t.Constraints.Clear()
                    Dim ty = If(col.UnboundType = UnboundColumnType.Decimal, GetType(Decimal), If(col.UnboundType = UnboundColumnType.Integer, GetType(Integer), If(col.UnboundType = UnboundColumnType.DateTime, GetType(DateTime), If(col.UnboundType = UnboundColumnType.Boolean, GetType(Boolean), If(col.UnboundType = UnboundColumnType.String, GetType(String), GetType(Object))))))
                    t.Columns.Add("__unbound_value", ty, col.UnboundExpression)
                    _scratch(col) = t
                End If
                t.Rows.Clear()
                t.ImportRow(drv.Row)
                Return t.Rows(0)("__unbound_value")
            Catch
                _scratch(col) = Nothing
                Return DBNull.Value
            End Try
        End Function

        Friend Function GetColumnType(col As GridColumn) As Type
            If col.UnboundExpression <> "" OrElse col.UnboundType <> UnboundColumnType.Bound Then
                Select Case col.UnboundType
                    Case UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case UnboundColumnType.Integer : Return GetType(Integer)
                    Case UnboundColumnType.DateTime : Return GetType(DateTime)
                    Case UnboundColumnType.Boolean : Return GetType(Boolean)
                    Case UnboundColumnType.String : Return GetType(String)
                End Select
                Return If(col.UnboundDataType, GetType(Object))
            End If
            Dim p = FindProperty(col.FieldName)
            Return If(p Is Nothing, GetType(Object), p.PropertyType)
        End Function

        Private Function ColumnOf(column As Object) As GridColumn
            If TypeOf column Is GridColumn Then Return CType(column, GridColumn)
            If column Is Nothing Then Return Nothing
            Return Columns(Convert.ToString(column))
        End Function

        ''' <summary>The list item of a data row; Nothing for group rows and invalid handles.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            EnsureData()
            If rowHandle < 0 OrElse rowHandle >= _rows.Count Then Return Nothing
            Return _list(_rows(rowHandle))
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            Return If(drv Is Nothing, TryCast(GetRow(rowHandle), DataRow), drv.Row)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            EnsureData()
            Dim col = ColumnOf(column)
            If rowHandle < 0 Then
                Dim g = GetGroup(rowHandle)
                If g IsNot Nothing AndAlso (g.Column Is col OrElse (col Is Nothing AndAlso String.Equals(g.Column.FieldName, Convert.ToString(column), StringComparison.OrdinalIgnoreCase))) Then Return g.Value
                Return Nothing
            End If
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return Nothing
            If col IsNot Nothing Then Return GetItemValue(item, col)
            Return GetItemValue(item, Convert.ToString(column))
        End Function

        Public Function GetFocusedRowCellValue(column As Object) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As Object) As String
            Dim col = ColumnOf(column)
            Dim v = GetRowCellValue(rowHandle, column)
            If col Is Nothing Then Return If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))
            Return GetDisplayText(col, v)
        End Function

        Public Function GetFocusedRowCellDisplayText(column As Object) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function

        Friend Shared Function GetDisplayText(col As GridColumn, v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Dim fmt = col.DisplayFormat.FormatString
            If col.ColumnEdit IsNot Nothing AndAlso (fmt = "" OrElse col.ColumnEdit.GetType().Name Like "*LookUp*" OrElse col.ColumnEdit.GetType().Name Like "*ComboBox*") Then
                Try
                    Return col.ColumnEdit.GetDisplayText(v)
                Catch
                End Try
            End If
            If fmt <> "" Then
                Try
                    If fmt.Contains("{") Then Return String.Format(fmt, v)
                    If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(fmt, Nothing)
                Catch
                End Try
            End If
            If TypeOf v Is DateTime Then Return CDate(v).ToShortDateString()
            Return Convert.ToString(v)
        End Function

        ''' <summary>Writes a cell of a data row into the list and raises CellValueChanged.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            Dim col = ColumnOf(column)
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return
            Dim field = If(col Is Nothing, Convert.ToString(column), col.FieldName)
            Dim p = FindProperty(field)
            If p Is Nothing OrElse p.IsReadOnly Then Return
            Dim v = value
            If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso p.PropertyType IsNot GetType(String)) Then v = DBNull.Value
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                drv.Row(field) = v
            Else
                p.SetValue(item, If(IsDBNull(v), Nothing, v))
            End If
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, col, value))
        End Sub

        Public Sub SetFocusedRowCellValue(column As Object, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            EnsureData()
            If rowHandle < 0 OrElse rowHandle >= _rows.Count Then Return InvalidRowHandle
            Return _rows(rowHandle)
        End Function

        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            EnsureData()
            Dim h As Integer
            If _handleOf.TryGetValue(dataSourceIndex, h) Then Return h
            Return InvalidRowHandle
        End Function

        Public Overrides ReadOnly Property RowCount As Integer
            Get
                EnsureData()
                Return _vis.Count
            End Get
        End Property

        Public Overrides ReadOnly Property DataRowCount As Integer
            Get
                EnsureData()
                Return _rows.Count
            End Get
        End Property

        Public Function GetVisibleRowHandle(visibleIndex As Integer) As Integer
            EnsureData()
            If visibleIndex < 0 OrElse visibleIndex >= _vis.Count Then Return InvalidRowHandle
            Return _vis(visibleIndex)
        End Function

        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            EnsureData()
            Return _vis.IndexOf(rowHandle)
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < DataRowCount
        End Function

        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return GetGroup(rowHandle) IsNot Nothing
        End Function

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return IsValidHandle(rowHandle)
        End Function

        Private Function IsValidHandle(h As Integer) As Boolean
            If h >= 0 Then Return h < _rows.Count
            Return h <> InvalidRowHandle AndAlso -h - 1 < _groups.Count
        End Function

        Friend Function GetGroup(rowHandle As Integer) As GroupRowInfo
            EnsureData()
            If rowHandle >= 0 OrElse rowHandle = InvalidRowHandle Then Return Nothing
            Dim i = -rowHandle - 1
            Return If(i < _groups.Count, _groups(i), Nothing)
        End Function

        Public Function GetRowLevel(rowHandle As Integer) As Integer
            Dim g = GetGroup(rowHandle)
            If g IsNot Nothing Then Return g.Level
            Return SortInfo.GroupCount
        End Function

        Public Function GetChildRowCount(rowHandle As Integer) As Integer
            Dim g = GetGroup(rowHandle)
            Return If(g Is Nothing, 0, g.Count)
        End Function

        '----- focus -----

        Public Property FocusedRowHandle As Integer
            Get
                EnsureData()
                Return _focused
            End Get
            Set(value As Integer)
                EnsureData()
                If Not IsValidHandle(value) Then Return
                If value >= 0 AndAlso Not _vis.Contains(value) Then
                    ExpandParents(value)
                    EnsureData()
                End If
                SetFocusedRowCore(value, True, True)
            End Set
        End Property

        Friend Sub SetFocusedRowCore(h As Integer, updateCurrency As Boolean, resetSelection As Boolean)
            Dim prev = _focused
            _focused = h
            _focusedItem = If(h >= 0 AndAlso h < _rows.Count, _list(_rows(h)), Nothing)
            If resetSelection Then
                _selected.Clear()
                If _focusedItem IsNot Nothing Then _selected.Add(_focusedItem)
            End If
            If updateCurrency AndAlso _cm IsNot Nothing AndAlso h >= 0 AndAlso h < _rows.Count AndAlso _cm.Position <> _rows(h) AndAlso _rows(h) < _cm.Count Then
                _syncing = True
                Try
                    _cm.Position = _rows(h)
                Catch
                Finally
                    _syncing = False
                End Try
            End If
            If GridControl IsNot Nothing Then GridControl.ViewFocusChanged(Me)
            If prev <> h Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn Is Nothing OrElse Not Columns.Contains(_focusedColumn) Then
                    _focusedColumn = VisibleColumns.FirstOrDefault()
                End If
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                If value Is _focusedColumn Then Return
                Dim prev = _focusedColumn
                _focusedColumn = value
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, value))
            End Set
        End Property

        Public Sub MoveFirst()
            If RowCount > 0 Then FocusedRowHandle = _vis(0)
        End Sub
        Public Sub MoveLast()
            If RowCount > 0 Then FocusedRowHandle = _vis(_vis.Count - 1)
        End Sub
        Public Sub MoveNext()
            Dim i = GetVisibleIndex(FocusedRowHandle)
            If i + 1 < _vis.Count Then FocusedRowHandle = _vis(i + 1)
        End Sub
        Public Sub MovePrev()
            Dim i = GetVisibleIndex(FocusedRowHandle)
            If i > 0 Then FocusedRowHandle = _vis(i - 1)
        End Sub

        '----- selection -----

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Function GetSelectedRows() As Integer()
            EnsureData()
            Dim l As New List(Of Integer)
            For Each o In _selected
                Dim i = _list.IndexOf(o), h As Integer
                If i >= 0 AndAlso _handleOf.TryGetValue(i, h) Then l.Add(h)
            Next
            If _focused < 0 AndAlso _focused <> InvalidRowHandle AndAlso _selected.Count = 0 Then l.Add(_focused)
            l.Sort()
            Return l.ToArray()
        End Function

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return rowHandle = _focused AndAlso _selected.Count = 0 AndAlso rowHandle <> InvalidRowHandle
            Return _selected.Contains(item)
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            Dim item = GetRow(rowHandle)
            If item IsNot Nothing AndAlso Not _selected.Contains(item) Then _selected.Add(item)
            LayoutChanged()
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            Dim item = GetRow(rowHandle)
            If item IsNot Nothing Then _selected.Remove(item)
            LayoutChanged()
        End Sub

        Public Sub ClearSelection()
            _selected.Clear()
            LayoutChanged()
        End Sub

        Public Sub SelectAll()
            EnsureData()
            _selected.Clear()
            For Each r In _rows
                _selected.Add(_list(r))
            Next
            LayoutChanged()
        End Sub

        Friend Sub SetSelectionFromControl(rowHandles As IEnumerable(Of Integer))
            _selected.Clear()
            For Each h In rowHandles
                Dim item = If(h >= 0 AndAlso h < _rows.Count, _list(_rows(h)), Nothing)
                If item IsNot Nothing AndAlso Not _selected.Contains(item) Then _selected.Add(item)
            Next
        End Sub

        '----- sorting and grouping -----

        Public ReadOnly Property SortedColumns As GridColumn()
            Get
                Return SortInfo.Where(Function(s) s.Column IsNot Nothing).Select(Function(s) s.Column).ToArray()
            End Get
        End Property

        Public ReadOnly Property GroupedColumns As GridColumn()
            Get
                Return SortInfo.Take(SortInfo.GroupCount).Select(Function(s) s.Column).ToArray()
            End Get
        End Property

        Public Sub ClearSorting()
            SortInfo.ClearSorting()
        End Sub

        Public Sub ClearGrouping()
            While SortInfo.GroupCount > 0
                SortInfo(0).Column.GroupIndex = -1
            End While
        End Sub

        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c._visibleIndex).ToList()
            End Get
        End Property

        Friend Sub NormalizeVisibleIndexes()
            Dim i = 0
            For Each c In Columns.Where(Function(x) x.Visible).OrderBy(Function(x) If(x._visibleIndex < 0, Integer.MaxValue, x._visibleIndex)).ToList()
                c.SetVisibleState(True, i)
                i += 1
            Next
        End Sub

        Friend Sub SetColumnVisibleIndex(col As GridColumn, index As Integer)
            Dim vis = VisibleColumns
            vis.Remove(col)
            If index >= 0 Then vis.Insert(Math.Min(index, vis.Count), col) Else col.SetVisibleState(False, -1)
            For i = 0 To vis.Count - 1
                vis(i).SetVisibleState(True, i)
            Next
            LayoutChanged()
        End Sub

        Friend Sub SetGroupExpanded(g As GroupRowInfo, expanded As Boolean)
            _expanded(g.Key) = expanded
        End Sub

        Friend Function GetGroupExpanded(rowHandle As Integer) As Boolean
            Dim g = GetGroup(rowHandle)
            Dim e As Boolean
            Return g IsNot Nothing AndAlso _expanded.TryGetValue(g.Key, e) AndAlso e
        End Function

        Protected Sub SetGroupsExpanded(expanded As Boolean, level As Integer)
            EnsureData()
            For Each g In _groups
                If level < 0 OrElse g.Level = level Then _expanded(g.Key) = expanded
            Next
            RebuildKeepFocus()
        End Sub

        Protected Sub SetGroupRowExpanded(rowHandle As Integer, expanded As Boolean)
            Dim g = GetGroup(rowHandle)
            If g Is Nothing Then Return
            _expanded(g.Key) = expanded
            RebuildKeepFocus()
        End Sub

        Private Sub ExpandParents(dataHandle As Integer)
            For Each g In _groups
                If dataHandle >= g.Start AndAlso dataHandle < g.Start + g.Count Then _expanded(g.Key) = True
            Next
            _dirty = True
        End Sub

        Private Sub RebuildKeepFocus()
            _dirty = True
            EnsureData()
            LayoutChanged()
        End Sub

        '----- summaries -----

        ''' <summary>A summary over the data rows startHandle..startHandle+count-1.</summary>
        Friend Function CalcSummary(item As GridSummaryItem, startHandle As Integer, count As Integer) As Object
            EnsureData()
            Dim field = item.FieldName
            If field = "" AndAlso item._column IsNot Nothing Then field = item._column.FieldName
            Select Case item.SummaryType
                Case SummaryItemType.Count
                    Return count
                Case SummaryItemType.None, SummaryItemType.Custom
                    Return Nothing
            End Select
            Dim sum As Decimal = 0, n As Integer = 0
            Dim best As Object = Nothing
            For h = startHandle To startHandle + count - 1
                Dim v = GetRowCellValue(h, field)
                If v Is Nothing OrElse IsDBNull(v) Then Continue For
                Select Case item.SummaryType
                    Case SummaryItemType.Sum, SummaryItemType.Average
                        Try
                            sum += Convert.ToDecimal(v)
                            n += 1
                        Catch
                        End Try
                    Case SummaryItemType.Min
                        If best Is Nothing OrElse CompareValues(v, best) < 0 Then best = v
                    Case SummaryItemType.Max
                        If best Is Nothing OrElse CompareValues(v, best) > 0 Then best = v
                End Select
            Next
            Select Case item.SummaryType
                Case SummaryItemType.Sum : Return sum
                Case SummaryItemType.Average : Return If(n = 0, CObj(Nothing), sum / n)
            End Select
            Return best
        End Function

        '----- layout -----

        ''' <summary>Stores the columns' visibility, order, width, sorting, grouping and the filter.</summary>
        Public Overrides Sub SaveLayoutToXml(xmlFile As String)
            Dim doc As New System.Xml.XmlDocument()
            Dim root = doc.CreateElement("GridLayout")
            doc.AppendChild(root)
            root.SetAttribute("View", Name)
            root.SetAttribute("Filter", _activeFilterString)
            root.SetAttribute("GroupCount", SortInfo.GroupCount.ToString())
            For Each c In Columns
                Dim e = doc.CreateElement("Column")
                e.SetAttribute("Name", c.Name)
                e.SetAttribute("FieldName", c.FieldName)
                e.SetAttribute("Visible", c.Visible.ToString())
                e.SetAttribute("VisibleIndex", c.VisibleIndex.ToString())
                e.SetAttribute("Width", c.Width.ToString())
                e.SetAttribute("Filter", c.FilterInfo.FilterString)
                root.AppendChild(e)
            Next
            For Each s In SortInfo
                If s.Column Is Nothing Then Continue For
                Dim e = doc.CreateElement("Sort")
                e.SetAttribute("Column", s.Column.Name)
                e.SetAttribute("Order", s.SortOrder.ToString())
                root.AppendChild(e)
            Next
            doc.Save(xmlFile)
        End Sub

        Public Overrides Sub RestoreLayoutFromXml(xmlFile As String)
            Dim doc As New System.Xml.XmlDocument()
            doc.Load(xmlFile)
            Dim root = doc.DocumentElement
            BeginUpdate()
            Try
                For Each e As System.Xml.XmlElement In root.SelectNodes("Column")
                    Dim c = Columns.ColumnByName(e.GetAttribute("Name"))
                    If c Is Nothing Then Continue For
                    c.Width = CInt(e.GetAttribute("Width"))
                    c.SetVisibleState(CBool(e.GetAttribute("Visible")), CInt(e.GetAttribute("VisibleIndex")))
                    If e.GetAttribute("Filter") <> c.FilterInfo.FilterString Then c.FilterInfo = New ColumnFilterInfo(e.GetAttribute("Filter"))
                Next
                NormalizeVisibleIndexes()
                SortInfo.Clear()
                For Each e As System.Xml.XmlElement In root.SelectNodes("Sort")
                    Dim c = Columns.ColumnByName(e.GetAttribute("Column"))
                    If c IsNot Nothing Then SortInfo.Add(New GridColumnSortInfo(c, CType([Enum].Parse(GetType(ColumnSortOrder), e.GetAttribute("Order")), ColumnSortOrder)))
                Next
                SortInfo.GroupCount = CInt(root.GetAttribute("GroupCount"))
                _activeFilterString = root.GetAttribute("Filter")
            Finally
                EndUpdate()
            End Try
        End Sub
    End Class

    ''' <summary>The view's active filter: one entry per filtered column (and one for the view's own filter text).</summary>
    Partial Public Class ViewFilter
        Private ReadOnly _view As ColumnView
        Friend Sub New(view As ColumnView)
            _view = view
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Dim n = _view.Columns.Where(Function(c) c.FilterInfo.FilterString <> "").Count()
                If _view.ViewFilterString <> "" Then n += 1
                Return n
            End Get
        End Property
        Public ReadOnly Property Expression As String
            Get
                Return _view.ActiveFilterString
            End Get
        End Property
        Public Sub Clear()
            _view.ClearColumnsFilter()
        End Sub
        Public Overrides Function ToString() As String
            Return Expression
        End Function
    End Class

    Partial Public Class ColumnViewOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindNullPrompt As String = ""
        Public Property ShowCloseButton As Boolean = True
    End Class

    Partial Public Class ColumnViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Partial Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Partial Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub
    End Class

    Partial Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base.ViewInfo
    Partial Public Class BaseHitInfo
        Public Property RowHandle As Integer = DevExpress.XtraGrid.Views.Base.ColumnView.InvalidRowHandle
        Public Property Column As GridColumn
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property GroupSummary As GridGroupSummaryItemCollection
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property RowHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property FooterPanelHeight As Integer = -1
        Public Property GroupFormat As String = "{0}: [#image]{1} {2}"
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.Default
        Public Property IndicatorWidth As Integer = -1
        Public Property LevelIndent As Integer = -1

        Public Sub New()
            GroupSummary = New GridGroupSummaryItemCollection(Me)
        End Sub

        Public Property GroupCount As Integer
            Get
                Return SortInfo.GroupCount
            End Get
            Set(value As Integer)
                SortInfo.GroupCount = value
            End Set
        End Property

        Public Sub ExpandAllGroups()
            SetGroupsExpanded(True, -1)
        End Sub

        Public Sub CollapseAllGroups()
            SetGroupsExpanded(False, -1)
        End Sub

        Public Sub ExpandGroupLevel(level As Integer)
            SetGroupsExpanded(True, level)
        End Sub

        Public Sub CollapseGroupLevel(level As Integer)
            SetGroupsExpanded(False, level)
        End Sub

        Public Sub ExpandGroupRow(rowHandle As Integer)
            SetGroupRowExpanded(rowHandle, True)
        End Sub

        Public Sub CollapseGroupRow(rowHandle As Integer)
            SetGroupRowExpanded(rowHandle, False)
        End Sub

        Public Sub SetRowExpanded(rowHandle As Integer, expanded As Boolean)
            SetGroupRowExpanded(rowHandle, expanded)
        End Sub

        Public Function GetRowExpanded(rowHandle As Integer) As Boolean
            Return GetGroupExpanded(rowHandle)
        End Function

        ''' <summary>Expanding a master row focuses it: the grid shows the detail of its focused row (GridControl.ShowDetail).</summary>
        Public Sub SetMasterRowExpanded(rowHandle As Integer, expanded As Boolean)
            If expanded Then FocusedRowHandle = rowHandle
        End Sub

        Public Sub ExpandMasterRow(rowHandle As Integer)
            SetMasterRowExpanded(rowHandle, True)
        End Sub

        Public Function GetGroupRowValue(rowHandle As Integer) As Object
            Dim g = GetGroup(rowHandle)
            Return If(g Is Nothing, Nothing, g.Value)
        End Function

        ''' <summary>The text a group row shows: column caption, value and the group summaries.</summary>
        Public Function GetGroupRowDisplayText(rowHandle As Integer) As String
            Dim g = GetGroup(rowHandle)
            If g Is Nothing Then Return ""
            Dim s = g.Column.GetCaption() & ": " & GetDisplayText(g.Column, g.Value)
            Dim parts As New List(Of String)
            For Each si In GroupSummary
                If si.SummaryType = SummaryItemType.None Then Continue For
                Dim t = si.GetDisplayText(CalcSummary(si, g.Start, g.Count))
                If t <> "" Then parts.Add(t)
            Next
            If parts.Count = 0 Then parts.Add("(" & g.Count & ")")
            Return s & "  " & String.Join("  ", parts)
        End Function

        Public Sub ShowFindPanel()
            OptionsFind.AlwaysVisible = True
            LayoutChanged()
        End Sub

        Public Sub HideFindPanel()
            OptionsFind.AlwaysVisible = False
            LayoutChanged()
        End Sub

        ''' <summary>Commits the value being typed in the grid's cell editor.</summary>
        Public Sub PostEditor()
            If GridControl IsNot Nothing Then GridControl.CommitCellEdit()
        End Sub

        Public Sub CloseEditor()
            PostEditor()
        End Sub

        Public Sub RefreshEditor(updateEditorValue As Boolean)
            LayoutChanged()
        End Sub

        Public Function UpdateCurrentRow() As Boolean
            PostEditor()
            Return True
        End Function

        Public Sub BestFitColumns()
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            LayoutChanged()
        End Sub

        Public Function CalcHitInfo(pt As Point) As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            Dim hi As New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo()
            If GridControl IsNot Nothing Then GridControl.FillHitInfo(Me, pt, hi)
            Return hi
        End Function
    End Class

    Partial Public Class GridViewAppearances
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property Lines As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
    End Class

    Partial Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ColumnAutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ShowViewCaption As Boolean
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
    End Class

    Partial Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property AllowZoomDetail As Boolean = True
    End Class

    Partial Public Class GridOptionsCustomization
        Public Property AllowRowSizing As Boolean
        Public Property AllowGroup As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
    End Class

    Partial Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
        Public Property AutoFocusNewRow As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
    End Class

    Partial Public Class GridOptionsPrint
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property ExpandAllGroups As Boolean = True
        Public Property PrintDetails As Boolean
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintHeader As Boolean = True
        Public Property AutoWidth As Boolean = True
        Public Property UsePrintStyles As Boolean = True
    End Class

    Partial Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
    End Class

    Partial Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
    End Class

    Public Enum DrawFocusRectStyle
        [Default]
        CellFocus
        RowFocus
        RowFullFocus
        None
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Partial Public Class GridHitInfo
        Inherits DevExpress.XtraGrid.Views.Base.ViewInfo.BaseHitInfo
        Public Property InRow As Boolean
        Public Property InRowCell As Boolean
        Public Property InColumn As Boolean
        Public Property InGroupRow As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Partial Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
        Public ReadOnly Property Bands As New GridBandCollection
    End Class

    Partial Public Class GridBand
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        Public Property Visible As Boolean = True
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property Children As New GridBandCollection
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
    End Class

    Partial Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)
        Public Sub AddRange(items As GridBand())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Partial Public Class BandedGridColumn
        Inherits GridColumn
        Public Property OwnerBand As GridBand
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Layout
    Partial Public Class LayoutView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Card
    Partial Public Class CardView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Public Property CardCaptionFormat As String = ""
        Public Property CardWidth As Integer = 200
    End Class
End Namespace
