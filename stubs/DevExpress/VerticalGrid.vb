' Stand-in for the DevExpress vertical grid used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid.Rows

Namespace DevExpress.XtraVerticalGrid

    ''' <summary>
    ''' Shows the current record of its data source as one line per row (caption, value); typing a value
    ''' writes it into the record's field. FocusedRow follows the selected line.
    ''' </summary>
    Partial Public Class VGridControl
        Inherits DataGridView
        ''' <summary>
        ''' Imitates the DevExpress vertical grid with a virtual-mode DataGridView of two columns,
        ''' caption and value, and one grid line per BaseRow in Rows. Rebind gets a CurrencyManager
        ''' for DataSource and DataMember from the BindingContext. OnCellValueNeeded reads the row's
        ''' field from the manager's current record, and OnCellValuePushed writes it back through
        ''' SetCellValue. Changes to Rows call RefreshDataSource, and _syncing keeps CurrentCell
        ''' moves made by the code from resetting FocusedRow.
        ''' </summary>
        Private _ds As Object
        Private _dm As String = ""
        Private _cm As CurrencyManager
        Private _focused As BaseRow
        Private _syncing As Boolean
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property Appearance As New VGridAppearances
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property RecordWidth As Integer = 100
        Public Property RowHeaderWidth As Integer = 100
        Public Property LayoutStyle As Integer
        Public Event FocusedRowChanged As DevExpress.XtraVerticalGrid.Events.FocusedRowChangedEventHandler
        Public Event CellValueChanged As EventHandler

        Public Sub New()
            Rows = New VGridRows(Me)
            VirtualMode = True
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            RowHeadersVisible = False
            ColumnHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.CellSelect
            MultiSelect = False
            BackgroundColor = SystemColors.Window
            EditMode = DataGridViewEditMode.EditOnEnter
            Columns.Add(New DataGridViewTextBoxColumn With {.Name = "caption", .ReadOnly = True, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Columns.Add(New DataGridViewTextBoxColumn With {.Name = "value", .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Columns(0).DefaultCellStyle.BackColor = SystemColors.Control
        End Sub

        Public Shadows ReadOnly Property Rows As VGridRows

        Public Shadows Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value
                Rebind()
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return _dm
            End Get
            Set(value As String)
                _dm = If(value, "")
                Rebind()
            End Set
        End Property

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Rebind()
        End Sub

        Private Sub Rebind()
            If _cm IsNot Nothing Then
                RemoveHandler _cm.CurrentChanged, AddressOf OnCurrentChanged
                RemoveHandler _cm.ListChanged, AddressOf OnCurrentChanged
            End If
            _cm = Nothing
            If _ds IsNot Nothing AndAlso BindingContext IsNot Nothing AndAlso (TypeOf _ds Is IList OrElse TypeOf _ds Is IListSource) Then
                Try
                    _cm = TryCast(BindingContext(_ds, _dm), CurrencyManager)
                Catch
                    _cm = Nothing
                End Try
            End If
            If _cm IsNot Nothing Then
                AddHandler _cm.CurrentChanged, AddressOf OnCurrentChanged
                AddHandler _cm.ListChanged, AddressOf OnCurrentChanged
            End If
            RefreshDataSource()
        End Sub

        Private Sub OnCurrentChanged(sender As Object, e As EventArgs)
            If IsHandleCreated Then Invalidate()
        End Sub

        ''' <summary>The current record (Nothing when the source is empty).</summary>
        Private ReadOnly Property CurrentRecord As Object
            Get
                If _cm Is Nothing OrElse _cm.Count = 0 OrElse _cm.Position < 0 Then Return Nothing
                Return _cm.Current
            End Get
        End Property

        Friend Function FieldType(field As String) As Type
            If _cm Is Nothing OrElse field = "" Then Return GetType(Object)
            Dim p = _cm.GetItemProperties().Find(field, True)
            Return If(p Is Nothing, GetType(Object), p.PropertyType)
        End Function

        ''' <summary>
        ''' recordIndex is ignored in both GetCellValue and SetCellValue, which always use the
        ''' CurrencyManager's current record, whereas DevExpress uses the record at that index.
        ''' </summary>
        Public Function GetCellValue(row As BaseRow, recordIndex As Integer) As Object
            Dim rec = CurrentRecord
            If rec Is Nothing OrElse row Is Nothing OrElse _cm Is Nothing Then Return Nothing
            Dim p = _cm.GetItemProperties().Find(row.Properties.FieldName, True)
            Return If(p Is Nothing, Nothing, p.GetValue(rec))
        End Function

        Public Sub SetCellValue(row As BaseRow, recordIndex As Integer, value As Object)
            Dim rec = CurrentRecord
            If rec Is Nothing OrElse row Is Nothing Then Return
            Dim field = row.Properties.FieldName
            Dim drv = TryCast(rec, DataRowView)
            Dim v = value
            If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v).Trim() = "" AndAlso FieldType(field) IsNot GetType(String)) Then v = DBNull.Value
            If drv IsNot Nothing Then
                drv.Row(field) = v
            Else
                Dim p = _cm.GetItemProperties().Find(field, True)
                If p IsNot Nothing Then p.SetValue(rec, If(IsDBNull(v), Nothing, v))
            End If
            RaiseEvent CellValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property FocusedRow As BaseRow
            Get
                If _focused Is Nothing AndAlso Rows.Count > 0 Then _focused = Rows(0)
                Return _focused
            End Get
            Set(value As BaseRow)
                Dim prev = FocusedRow
                If value Is prev Then Return
                _focused = value
                If IsHandleCreated AndAlso value IsNot Nothing AndAlso value.Index >= 0 AndAlso value.Index < MyBase.Rows.Count Then
                    _syncing = True
                    Try
                        CurrentCell = MyBase.Rows(value.Index).Cells(1)
                    Catch
                    Finally
                        _syncing = False
                    End Try
                End If
                RaiseEvent FocusedRowChanged(Me, New DevExpress.XtraVerticalGrid.Events.FocusedRowChangedEventArgs(value, prev))
            End Set
        End Property

        ''' <summary>Shows the rows again (after rows or the source's fields changed).</summary>
        Public Sub RefreshDataSource()
            If Not IsHandleCreated Then Return
            _syncing = True
            Try
                Columns(0).Width = Math.Max(RowHeaderWidth, 40)
                MyBase.RowCount = 0
                MyBase.RowCount = Rows.Count
                For i = 0 To Rows.Count - 1
                    Dim r = Rows(i)
                    ' Every row is shown even when its Visible is False, and only Height and the
                    ' font are applied, whereas DevExpress hides invisible rows.
                    If r.Height > 0 Then MyBase.Rows(i).Height = r.Height
                    If r.Appearance.Options.UseFont OrElse r.Appearance.Font IsNot Control.DefaultFont Then MyBase.Rows(i).DefaultCellStyle.Font = r.Appearance.Font
                Next
            Catch
            Finally
                _syncing = False
            End Try
            Invalidate()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            RefreshDataSource()
        End Sub

        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            MyBase.OnCellValueNeeded(e)
            If e.RowIndex < 0 OrElse e.RowIndex >= Rows.Count Then Return
            Dim r = Rows(e.RowIndex)
            If e.ColumnIndex = 0 Then
                e.Value = r.Properties.Caption
            Else
                Dim v = GetCellValue(r, 0)
                If v Is Nothing OrElse IsDBNull(v) Then
                    e.Value = Nothing
                ElseIf TypeOf v Is DateTime Then
                    ' Dates are shown as short date strings and other values as they are, because
                    ' RowProperties.Format is not read here, unlike DevExpress, which formats
                    ' values with it.
                    e.Value = CDate(v).ToShortDateString()
                Else
                    e.Value = v
                End If
            End If
        End Sub

        Protected Overrides Sub OnCellValuePushed(e As DataGridViewCellValueEventArgs)
            MyBase.OnCellValuePushed(e)
            ' Any value cell can be edited, because RowProperties.ReadOnly is not consulted,
            ' whereas DevExpress blocks editing of a read-only row.
            If e.ColumnIndex <> 1 OrElse e.RowIndex < 0 OrElse e.RowIndex >= Rows.Count Then Return
            Try
                SetCellValue(Rows(e.RowIndex), 0, e.Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            MyBase.OnDataError(False, e)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If _syncing OrElse CurrentCell Is Nothing Then Return
            Dim i = CurrentCell.RowIndex
            If i >= 0 AndAlso i < Rows.Count Then FocusedRow = Rows(i)
        End Sub
    End Class

    Partial Public Class VGridRows
        Inherits System.Collections.ObjectModel.Collection(Of BaseRow)
        Private ReadOnly _grid As VGridControl
        Friend Sub New(grid As VGridControl)
            _grid = grid
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BaseRow
            Get
                Return Me.FirstOrDefault(Function(r) r.Name = name OrElse r.Properties.FieldName = name)
            End Get
        End Property
        Public Sub AddRange(rows As BaseRow())
            For Each r In rows
                Add(r)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseRow)
            MyBase.InsertItem(index, item)
            item._grid = _grid
            _grid.RefreshDataSource()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _grid.RefreshDataSource()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _grid.RefreshDataSource()
        End Sub
    End Class

    Partial Public Class VGridAppearances
        Public ReadOnly Property RowHeaderPanel As New AppearanceObject
        Public ReadOnly Property RecordValue As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FocusedRecord As New AppearanceObject
        Public ReadOnly Property Category As New AppearanceObject
    End Class

End Namespace

Namespace DevExpress.XtraVerticalGrid.Rows

    Partial Public Class BaseRow
        Friend _grid As VGridControl
        Public ReadOnly Property Properties As RowProperties
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Height As Integer = -1
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public Sub New()
            Properties = New RowProperties(Me)
        End Sub

        Public Property Name As String = ""

        Public ReadOnly Property Grid As VGridControl
            Get
                Return _grid
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return If(_grid Is Nothing, -1, _grid.Rows.IndexOf(Me))
            End Get
        End Property
    End Class

    Partial Public Class EditorRow
        Inherits BaseRow
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Properties.FieldName = fieldName
            Name = "row" & fieldName
        End Sub
    End Class

    Partial Public Class RowProperties
        Public ReadOnly Property Row As BaseRow
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property RowEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property [ReadOnly] As Boolean
        Public Property Value As Object
        Public ReadOnly Property Format As New FormatInfo
        Friend Sub New(row As BaseRow)
            Me.Row = row
        End Sub
        Public Property RowEditName As String = ""
        Public ReadOnly Property RowType As Type
            Get
                If Row.Grid Is Nothing Then Return GetType(Object)
                Return Row.Grid.FieldType(FieldName)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraVerticalGrid.Events
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Partial Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As DevExpress.XtraVerticalGrid.Rows.BaseRow
        Public ReadOnly Property OldRow As DevExpress.XtraVerticalGrid.Rows.BaseRow
        Public Sub New(row As DevExpress.XtraVerticalGrid.Rows.BaseRow, oldRow As DevExpress.XtraVerticalGrid.Rows.BaseRow)
            Me.Row = row
            Me.OldRow = oldRow
        End Sub
    End Class
End Namespace
