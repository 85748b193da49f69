' Stand-in for the DevExpress grid controls used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Partial Public Class GridColumn
        Inherits Component
        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visible As Boolean
        Friend _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _filter As ColumnFilterInfo
        Friend _view As ColumnView
        Friend _autoFilterText As String = ""
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property UnboundExpression As String = ""
        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound
        Public Property UnboundDataType As Type
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        Public ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(_view Is Nothing, -1, _view.Columns.IndexOf(Me))
            End Get
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed(True)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed(False)
            End Set
        End Property

        Public Function GetCaption() As String
            If _caption <> "" Then Return _caption
            Return _fieldName
        End Function

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed(False)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                If _view Is Nothing OrElse _view.IsInitializing Then
                    _visible = value
                    If Not value Then _visibleIndex = -1
                Else
                    _view.SetColumnVisibleIndex(Me, If(value, Integer.MaxValue, -1))
                End If
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return If(_visible, _visibleIndex, -1)
            End Get
            Set(value As Integer)
                If _view Is Nothing OrElse _view.IsInitializing Then
                    _visibleIndex = value
                    _visible = value >= 0
                Else
                    _view.SetColumnVisibleIndex(Me, value)
                End If
            End Set
        End Property

        Friend Sub SetVisibleState(visible As Boolean, index As Integer)
            _visible = visible
            _visibleIndex = If(visible, index, -1)
        End Sub

        Public Property SortOrder As ColumnSortOrder
            Get
                If _view Is Nothing Then Return ColumnSortOrder.None
                Dim si = _view.SortInfo.Find(Me)
                Return If(si Is Nothing, ColumnSortOrder.None, si.SortOrder)
            End Get
            Set(value As ColumnSortOrder)
                If _view IsNot Nothing Then _view.SortInfo.SetSort(Me, value)
            End Set
        End Property

        Public Property SortIndex As Integer
            Get
                If _view Is Nothing Then Return -1
                Dim si = _view.SortInfo.Find(Me)
                If si Is Nothing Then Return -1
                Return _view.SortInfo.IndexOf(si) - _view.SortInfo.GroupCount
            End Get
            Set(value As Integer)
                If _view Is Nothing Then Return
                ' Any value of zero or more only turns ascending sorting on for an unsorted column
                ' and never moves the column within the sort order. In DevExpress, SortIndex sets
                ' the column's position among the sorted columns.
                If value < 0 Then
                    SortOrder = ColumnSortOrder.None
                ElseIf SortOrder = ColumnSortOrder.None Then
                    SortOrder = ColumnSortOrder.Ascending
                End If
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                If _view Is Nothing Then Return -1
                Dim si = _view.SortInfo.Find(Me)
                If si Is Nothing Then Return -1
                Dim i = _view.SortInfo.IndexOf(si)
                Return If(i < _view.SortInfo.GroupCount, i, -1)
            End Get
            Set(value As Integer)
                If _view IsNot Nothing Then _view.SortInfo.SetGroup(Me, value)
            End Set
        End Property

        Public Sub Group()
            If _view IsNot Nothing AndAlso GroupIndex < 0 Then GroupIndex = _view.SortInfo.GroupCount
        End Sub

        Public Sub UnGroup()
            GroupIndex = -1
        End Sub

        Public Property FilterInfo As ColumnFilterInfo
            Get
                If _filter Is Nothing Then _filter = New ColumnFilterInfo()
                Return _filter
            End Get
            Set(value As ColumnFilterInfo)
                _filter = value
                If value Is Nothing OrElse value.FilterString = "" Then _autoFilterText = ""
                If _view IsNot Nothing Then _view.InvalidateData()
            End Set
        End Property

        Public Sub ClearFilter()
            FilterInfo = New ColumnFilterInfo()
        End Sub

        ''' <summary>
        ''' BestFit does nothing in this stub, whereas in DevExpress it resizes the column to fit
        ''' its header and cell contents.
        ''' </summary>
        Public Sub BestFit()
        End Sub

        ''' <summary>The first summary of the column's footer (created when the column has none).</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem(SummaryItemType.None, _fieldName, ""))
                Return CType(Summary(0), GridColumnSummaryItem)
            End Get
        End Property

        Public ReadOnly Property ColumnType As Type
            Get
                If _view Is Nothing Then Return GetType(Object)
                Return _view.GetColumnType(Me)
            End Get
        End Property

        Private Sub Changed(data As Boolean)
            If _view Is Nothing Then Return
            If data Then _view.InvalidateData() Else _view.LayoutChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Partial Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property ShowCaption As Boolean = True
    End Class

    Partial Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
        Public Property FilterPopupMode As FilterPopupMode = FilterPopupMode.Default
    End Class

    Partial Public Class ColumnFilterInfo
        Public Property FilterString As String = ""
        Public Property DisplayText As String = ""
        Public Sub New()
        End Sub
        Public Sub New(filterString As String)
            Me.FilterString = If(filterString, "")
            DisplayText = Me.FilterString
        End Sub
        Public Sub New(filterString As String, displayText As String)
            Me.New(filterString)
            Me.DisplayText = If(displayText, "")
        End Sub
        Public Overrides Function ToString() As String
            Return FilterString
        End Function
    End Class

    Partial Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder = ColumnSortOrder.Ascending
        Public Sub New()
        End Sub
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    ''' <summary>The view's sorted columns in order; the first GroupCount of them are its grouping columns.</summary>
    Partial Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)
        Private ReadOnly _view As ColumnView
        Private _groupCount As Integer
        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        Public Property GroupCount As Integer
            Get
                Return Math.Min(_groupCount, Count)
            End Get
            Set(value As Integer)
                _groupCount = Math.Max(0, value)
                _view.InvalidateData()
            End Set
        End Property

        Friend ReadOnly Property RawGroupCount As Integer
            Get
                Return _groupCount
            End Get
        End Property

        Public Sub AddRange(items As GridColumnSortInfo())
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Overloads Sub Add(column As GridColumn, sortOrder As ColumnSortOrder)
            Add(New GridColumnSortInfo(column, sortOrder))
        End Sub

        Public Function Find(column As GridColumn) As GridColumnSortInfo
            For Each i In Me
                If i.Column Is column Then Return i
            Next
            Return Nothing
        End Function

        Friend Sub SetSort(column As GridColumn, order As ColumnSortOrder)
            Dim si = Find(column)
            If order = ColumnSortOrder.None Then
                If si IsNot Nothing Then
                    If IndexOf(si) < GroupCount Then _groupCount -= 1
                    Remove(si)
                End If
            ElseIf si Is Nothing Then
                Add(New GridColumnSortInfo(column, order))
            Else
                si.SortOrder = order
                _view.InvalidateData()
            End If
        End Sub

        Friend Sub SetGroup(column As GridColumn, index As Integer)
            Dim si = Find(column)
            Dim order = ColumnSortOrder.Ascending
            If si IsNot Nothing Then
                order = si.SortOrder
                If IndexOf(si) < GroupCount Then _groupCount = GroupCount - 1
                MyBase.RemoveItem(IndexOf(si))
            End If
            If index >= 0 Then
                Dim gc = GroupCount
                MyBase.InsertItem(Math.Min(index, gc), New GridColumnSortInfo(column, order))
                _groupCount = gc + 1
            End If
            _view.InvalidateData()
        End Sub

        Friend Sub ClearSorting()
            Dim gc = GroupCount
            While Count > gc
                MyBase.RemoveItem(Count - 1)
            End While
            _view.InvalidateData()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            _view.InvalidateData()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _view.InvalidateData()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _groupCount = 0
            _view.InvalidateData()
        End Sub
    End Class

    Partial Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As ColumnView
        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        ''' <summary>The column bound to a field (or, failing that, named so); Nothing when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return ColumnByName(fieldName)
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            For Each c In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Overloads Function Add() As GridColumn
            Dim c As New GridColumn
            Add(c)
            Return c
        End Function

        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item._view = _view
            _view.ColumnsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim c = Me(index)
            MyBase.RemoveItem(index)
            _view.SortInfo.SetSort(c, ColumnSortOrder.None)
            c._view = Nothing
            _view.ColumnsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me
                c._view = Nothing
            Next
            MyBase.ClearItems()
            _view.SortInfo.Clear()
            _view.ColumnsChanged()
        End Sub
    End Class

    Public Enum FilterPopupMode
        [Default]
        List
        CheckedList
        Excel
        DateSmart
        [Date]
        DateAlt
    End Enum

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>A summary computed over the view's rows (the footer total of a column, or a group's total).</summary>
    Partial Public Class GridSummaryItem
        Private _value As Object
        Friend _column As DevExpress.XtraGrid.Columns.GridColumn
        Friend _view As ColumnView
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = If(fieldName, "")
            Me.DisplayFormat = If(displayFormat, "")
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub

        Friend ReadOnly Property OwnerView As ColumnView
            Get
                If _column IsNot Nothing AndAlso _column.View IsNot Nothing Then Return _column.View
                Return _view
            End Get
        End Property

        ''' <summary>The summary over all the view's (filtered) data rows.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                Dim v = OwnerView
                If v Is Nothing Then Return _value
                Return v.CalcSummary(Me, 0, v.DataRowCount)
            End Get
        End Property

        Public Function GetDisplayText(value As Object) As String
            If SummaryType = SummaryItemType.None Then Return ""
            If value Is Nothing OrElse IsDBNull(value) Then value = 0
            Dim fmt = DisplayFormat
            If fmt = "" Then fmt = If(SummaryType = SummaryItemType.Count, "{0}", "{0:n2}")
            If fmt.Contains("{") Then Return String.Format(fmt, value)
            If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(fmt, Nothing)
            Return Convert.ToString(value)
        End Function
    End Class

    Partial Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat, tag)
        End Sub
    End Class

    Partial Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Property ShowInGroupColumnFooter As DevExpress.XtraGrid.Columns.GridColumn
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As DevExpress.XtraGrid.Columns.GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub
    End Class

    Partial Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)
        Private ReadOnly _column As DevExpress.XtraGrid.Columns.GridColumn
        Friend Sub New(column As DevExpress.XtraGrid.Columns.GridColumn)
            _column = column
        End Sub
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            item._column = _column
            If item.FieldName = "" Then item.FieldName = _column.FieldName
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Partial Public Class GridGroupSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)
        Private ReadOnly _view As ColumnView
        Friend Sub New(view As ColumnView)
            _view = view
        End Sub
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Overloads Function Add(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As DevExpress.XtraGrid.Columns.GridColumn, displayFormat As String) As GridGroupSummaryItem
            Dim i As New GridGroupSummaryItem(summaryType, fieldName, showInGroupColumnFooter, displayFormat)
            Add(i)
            Return i
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            item._view = _view
            MyBase.InsertItem(index, item)
            _view.LayoutChanged()
        End Sub
    End Class

    ''' <summary>A conditional look: Rule (a format condition of the editors) decides, per cell, whether it applies.</summary>
    Partial Public Class GridFormatRule
        Private _enabled As Boolean = True
        Friend _view As ColumnView
        Public Property Name As String = ""
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Property ColumnApplyTo As DevExpress.XtraGrid.Columns.GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Rule As Object
        Public Property Tag As Object
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If _view IsNot Nothing Then _view.LayoutChanged()
            End Set
        End Property
    End Class

    Partial Public Class GridFormatRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridFormatRule)
        Private ReadOnly _view As ColumnView
        Friend Sub New(view As ColumnView)
            _view = view
        End Sub
        Public Sub AddRange(items As GridFormatRule())
            For Each i In items
                Add(i)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As GridFormatRule
            Get
                Return Me.FirstOrDefault(Function(r) r.Name = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As GridFormatRule)
            item._view = _view
            MyBase.InsertItem(index, item)
            _view.LayoutChanged()
        End Sub
    End Class

    Partial Public Class StyleFormatCondition
        Private _enabled As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ApplyToRow As Boolean
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Property Condition As FormatConditionEnum = FormatConditionEnum.None
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""
        Public Property Tag As Object
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(condition As FormatConditionEnum, column As DevExpress.XtraGrid.Columns.GridColumn, tag As Object, value1 As Object)
            Me.Condition = condition
            Me.Column = column
            Me.Tag = tag
            Me.Value1 = value1
        End Sub
    End Class

    Partial Public Class StyleFormatConditionCollection
        Inherits System.Collections.ObjectModel.Collection(Of StyleFormatCondition)
        Public Sub AddRange(items As StyleFormatCondition())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

End Namespace
