' Stand-in for the DevExpress grid controls used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' A DataGridView (virtual mode) that shows its MainView: the view's visible columns, its visible rows
    ''' (group rows as one text cell), an auto-filter row on top and a footer row of summaries when the view
    ''' asks for them. Clicks, edits, header clicks and the current row go back to the view.
    ''' </summary>
    Partial Public Class GridControl
        Inherits DataGridView
        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const AutoFilterRowHandle As Integer = -2147483646
        Private _ds As Object
        Private _dm As String = ""
        Private _main As BaseView
        Private _pending As Boolean
        Private _layoutKey As String = ""
        Private _inSync As Boolean
        Private _filterRow As Boolean
        Private _footerRow As Boolean
        Private _ruleRows As New Dictionary(Of Object, HashSet(Of DataRow))
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property UseEmbeddedNavigator As Boolean
        Public Property ShowOnlyPredefinedDetails As Boolean

        Public Sub New()
            ViewCollection = New ViewRepositoryCollection(Me)
            VirtualMode = True
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AllowUserToOrderColumns = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            RowHeadersWidth = 24
            BackgroundColor = SystemColors.Window
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        End Sub

        ''' <summary>The data the main view shows (a DataTable, DataView, BindingSource, DataSet with DataMember, list...).</summary>
        Public Shadows Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value
                RebindMain()
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return _dm
            End Get
            Set(value As String)
                _dm = If(value, "")
                RebindMain()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _main
            End Get
            Set(value As BaseView)
                If value Is _main Then Return
                _main = value
                _layoutKey = Nothing
                If value IsNot Nothing Then
                    If value.GridControl IsNot Me Then value.GridControl = Me Else RebindMain()
                End If
                ViewChanged(value)
            End Set
        End Property

        Public ReadOnly Property FocusedView As BaseView
            Get
                Return _main
            End Get
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return _main
            End Get
        End Property

        Private ReadOnly Property MainColumnView As ColumnView
            Get
                Return TryCast(_main, ColumnView)
            End Get
        End Property

        Private Sub RebindMain()
            Dim v = MainColumnView
            If v IsNot Nothing Then v.Rebind()
        End Sub

        ''' <summary>Reads the data source again.</summary>
        Public Sub RefreshDataSource()
            Dim v = MainColumnView
            If v IsNot Nothing Then v.RefreshData()
        End Sub

        Public Sub ForceInitialize()
            Dim v = MainColumnView
            If v IsNot Nothing Then v.EnsureData()
        End Sub

        Public Sub BeginUpdate()
            If _main IsNot Nothing Then _main.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            If _main IsNot Nothing Then _main.EndUpdate()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Dim v = MainColumnView
            If v IsNot Nothing AndAlso v.BoundContext IsNot BindingContext Then v.Rebind()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            Dim v = MainColumnView
            If v IsNot Nothing AndAlso v.BoundContext IsNot BindingContext Then v.Rebind()
        End Sub

        '----- showing the view -----

        Friend Sub ViewChanged(view As BaseView)
            If view IsNot _main OrElse _pending OrElse Not IsHandleCreated OrElse IsDisposed Then Return
            _pending = True
            Try
                BeginInvoke(New MethodInvoker(AddressOf UpdateDisplay))
            Catch
                _pending = False
            End Try
        End Sub

        Friend Sub ViewFocusChanged(view As BaseView)
            If view IsNot _main OrElse _pending OrElse Not IsHandleCreated OrElse InvokeRequired Then Return
            SyncCurrentCell()
            ShowDetail()
        End Sub

        Private _detail As GridControl
        Private _detailRow As DataRow

        ''' <summary>
        ''' The first level of the tree with a view shows it in a grid docked below this one in its container (half its
        ''' height), over the rows of the level's relation for the focused master row, while the main view shows detail
        ''' buttons; its own levels show below it in turn.
        ''' </summary>
        Private Sub ShowDetail()
            Dim v = TryCast(_main, GridView)
            Dim node = LevelTree.Nodes.FirstOrDefault(Function(n) n.LevelTemplate IsNot Nothing)
            Dim row = If(v Is Nothing OrElse node Is Nothing, Nothing, TryCast(v.GetRow(v.FocusedRowHandle), DataRowView))
            If row Is Nothing OrElse Not v.OptionsView.ShowDetailButtons OrElse Not row.Row.Table.ChildRelations.Contains(node.RelationName) Then
                If _detail IsNot Nothing Then _detail.Visible = False
                Return
            End If
            If _detail Is Nothing Then
                If Parent Is Nothing Then Return
                _detail = New GridControl With {.Dock = DockStyle.Bottom, .Height = Height \ 2}
                _detail.LevelTree.Nodes.AddRange(node.Nodes.ToArray())
                _detail.MainView = node.LevelTemplate
                Parent.Controls.Add(_detail)
            End If
            _detail.Visible = True
            If row.Row IsNot _detailRow Then
                _detailRow = row.Row
                _detail.DataSource = row.CreateChildView(node.RelationName)
                If _detail.IsHandleCreated Then _detail.UpdateDisplay()
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            UpdateDisplay()
        End Sub

        Private Function IsCheckColumn(c As GridColumn, v As ColumnView) As Boolean
            If c.ColumnEdit IsNot Nothing AndAlso c.ColumnEdit.GetType().Name = "RepositoryItemCheckEdit" Then Return True
            Return c.ColumnEdit Is Nothing AndAlso v.GetColumnType(c) Is GetType(Boolean)
        End Function

        ''' <summary>The list of a lookup column's editor (Nothing for other columns).</summary>
        Private Shared Function LookupSource(c As GridColumn) As Object
            Dim lk = TryCast(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
            If lk Is Nothing OrElse lk.DataSource Is Nothing OrElse lk.ValueMember = "" Then Return Nothing
            Return lk.DataSource
        End Function

        Private Function GridViewOf(v As ColumnView) As GridView
            Return TryCast(v, GridView)
        End Function

        Friend Sub UpdateDisplay()
            _pending = False
            If IsDisposed Then Return
            _ruleRows.Clear()
            Dim v = MainColumnView
            _inSync = True
            Try
                If v Is Nothing Then
                    RowCount = 0
                    Return
                End If
                v.EnsureData()
                Dim gv = GridViewOf(v)
                Dim cols = v.VisibleColumns
                Dim editable = v.OptionsBehavior.Editable AndAlso Not v.OptionsBehavior.ReadOnly
                Dim key = String.Join("|", cols.Select(Function(c) c.GetHashCode() & ":" & c.GetCaption() & ":" & c.OptionsColumn.AllowEdit & c.OptionsColumn.ReadOnly & IsCheckColumn(c, v) & ":" & If(LookupSource(c) Is Nothing, 0, LookupSource(c).GetHashCode()))) & editable
                If key <> _layoutKey Then
                    RowCount = 0
                    Columns.Clear()
                    For Each c In cols
                        Dim ro = Not editable OrElse Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly
                        Dim lk = TryCast(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
                        Dim dc As DataGridViewColumn
                        If IsCheckColumn(c, v) Then
                            dc = New DataGridViewCheckBoxColumn()
                        ElseIf Not ro AndAlso LookupSource(c) IsNot Nothing Then
                            dc = New DataGridViewComboBoxColumn With {.CellTemplate = New LookupComboCell(), .DataSource = lk.DataSource, .ValueMember = lk.ValueMember, .DisplayMember = lk.DisplayMember,
                                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing, .FlatStyle = FlatStyle.Flat}
                        Else
                            dc = New DataGridViewTextBoxColumn()
                            If TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit Then dc.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                        End If
                        dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                        dc.HeaderText = c.GetCaption()
                        dc.Width = Math.Max(c.Width, 20)
                        dc.SortMode = DataGridViewColumnSortMode.Programmatic
                        dc.ReadOnly = ro
                        dc.Tag = c
                        If c.AppearanceCell.Options.UseTextOptions Then
                            Select Case c.AppearanceCell.TextOptions.HAlignment.ToString()
                                Case "Far" : dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                                Case "Center" : dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            End Select
                        End If
                        Columns.Add(dc)
                    Next
                    _layoutKey = key
                End If
                For Each dc As DataGridViewColumn In Columns
                    Dim c = CType(dc.Tag, GridColumn)
                    If dc.Width <> Math.Max(c.Width, 20) Then dc.Width = Math.Max(c.Width, 20)
                    dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
                Next
                _filterRow = gv IsNot Nothing AndAlso gv.OptionsView.ShowAutoFilterRow
                _footerRow = gv IsNot Nothing AndAlso gv.OptionsView.ShowFooter
                If gv IsNot Nothing Then
                    MultiSelect = gv.OptionsSelection.MultiSelect
                    RowHeadersVisible = gv.OptionsView.ShowIndicator
                    ColumnHeadersVisible = gv.OptionsView.ShowColumnHeaders
                    If gv.RowHeight > 0 Then RowTemplate.Height = gv.RowHeight
                End If
                Dim n = If(Columns.Count = 0, 0, FilterOffset + v.RowCount + If(_footerRow, 1, 0))
                If RowCount <> n Then
                    RowCount = 0
                    RowCount = n
                End If
                If _filterRow AndAlso n > 0 Then Rows(0).Frozen = True
                SyncCurrentCellCore()
                ShowDetail()
                If MultiSelect Then
                    ClearSelection()
                    For Each h In v.GetSelectedRows()
                        Dim r = RowOfHandle(h)
                        If r >= 0 Then Rows(r).Selected = True
                    Next
                End If
            Catch
            Finally
                _inSync = False
            End Try
            Invalidate()
        End Sub

        Private ReadOnly Property FilterOffset As Integer
            Get
                Return If(_filterRow, 1, 0)
            End Get
        End Property

        Private Function HandleOfRow(row As Integer) As Integer
            Dim v = MainColumnView
            If v Is Nothing OrElse row < FilterOffset Then Return InvalidRowHandle
            Return v.GetVisibleRowHandle(row - FilterOffset)
        End Function

        Private Function RowOfHandle(h As Integer) As Integer
            Dim v = MainColumnView
            If v Is Nothing Then Return -1
            Dim i = v.GetVisibleIndex(h)
            Return If(i < 0, -1, i + FilterOffset)
        End Function

        Private Function IsFooterRow(row As Integer) As Boolean
            Return _footerRow AndAlso row = RowCount - 1
        End Function

        Private Sub SyncCurrentCell()
            _inSync = True
            Try
                SyncCurrentCellCore()
            Catch
            Finally
                _inSync = False
            End Try
        End Sub

        Private Sub SyncCurrentCellCore()
            Dim v = MainColumnView
            If v Is Nothing OrElse Columns.Count = 0 Then Return
            Dim r = RowOfHandle(v.FocusedRowHandle)
            If r < 0 OrElse r >= RowCount Then
                If CurrentCell IsNot Nothing AndAlso RowCount > 0 Then CurrentCell = Nothing
                Return
            End If
            Dim ci = 0
            If CurrentCell IsNot Nothing Then ci = CurrentCell.ColumnIndex
            Dim fc = v.FocusedColumn
            For i = 0 To Columns.Count - 1
                If Columns(i).Tag Is fc Then ci = i
            Next
            If CurrentCell Is Nothing OrElse CurrentCell.RowIndex <> r Then CurrentCell = Rows(r).Cells(Math.Min(ci, Columns.Count - 1))
            If Not MultiSelect Then Rows(r).Selected = True
        End Sub

        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            MyBase.OnCellValueNeeded(e)
            Dim v = MainColumnView
            If v Is Nothing OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= Columns.Count Then Return
            Dim c = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            Dim isCheck = TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn
            If c Is Nothing Then Return
            If e.RowIndex < FilterOffset Then
                e.Value = If(isCheck, CObj(False), c._autoFilterText)
                Return
            End If
            If IsFooterRow(e.RowIndex) Then
                If isCheck Then e.Value = False : Return
                e.Value = String.Join("  ", c.Summary.Where(Function(s) s.SummaryType <> SummaryItemType.None).Select(Function(s) s.GetDisplayText(s.SummaryValue)))
                Return
            End If
            Dim h = HandleOfRow(e.RowIndex)
            If h = InvalidRowHandle Then Return
            If h < 0 Then
                If isCheck Then e.Value = False
                Return
            End If
            Dim val = v.GetRowCellValue(h, c)
            If isCheck Then
                e.Value = val IsNot Nothing AndAlso Not IsDBNull(val) AndAlso CBool(val)
            Else
                e.Value = If(IsDBNull(val), Nothing, val)
            End If
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            Dim v = MainColumnView
            If v Is Nothing OrElse e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Return
            Dim c = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            If e.RowIndex < FilterOffset Then
                e.CellStyle.BackColor = Color.FromArgb(250, 250, 235)
                Return
            End If
            If IsFooterRow(e.RowIndex) Then
                e.CellStyle.Font = New Font(Font, FontStyle.Bold)
                e.CellStyle.BackColor = Color.Gainsboro
                Return
            End If
            Dim h = HandleOfRow(e.RowIndex)
            If h < 0 Then
                If h <> InvalidRowHandle Then
                    e.CellStyle.Font = New Font(Font, FontStyle.Bold)
                    e.CellStyle.BackColor = Color.WhiteSmoke
                    e.CellStyle.WrapMode = DataGridViewTriState.False
                End If
                Return
            End If
            If TypeOf Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn OrElse TypeOf Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                e.Value = ColumnView.GetDisplayText(c, v.GetRowCellValue(h, c))
                e.FormattingApplied = True
            End If
            ApplyFormatRules(v, h, c, e.CellStyle)
        End Sub

        ''' <summary>Applies the view's format rules and style conditions whose condition holds for the cell.</summary>
        Private Sub ApplyFormatRules(v As ColumnView, h As Integer, c As GridColumn, style As DataGridViewCellStyle)
            For Each fr In v.FormatRules
                If Not fr.Enabled OrElse fr.Rule Is Nothing Then Continue For
                Dim target = If(fr.ColumnApplyTo, fr.Column)
                If Not fr.ApplyToRow AndAlso target IsNot c Then Continue For
                Try
                    Dim rule As Object = fr.Rule
                    Dim kind = rule.GetType().Name
                    Dim ok As Boolean
                    If kind = "FormatConditionRuleExpression" Then
                        ok = ExpressionHolds(fr, CStr(rule.Expression), v, h)
                    ElseIf kind = "FormatConditionRuleValue" Then
                        Dim cond As String = rule.Condition.ToString()
                        If cond = "Expression" Then
                            ok = ExpressionHolds(fr, CStr(rule.Expression), v, h)
                        Else
                            ok = ConditionHolds(cond, v.GetRowCellValue(h, fr.Column), rule.Value1, rule.Value2)
                        End If
                    End If
                    If ok Then ApplyAppearance(rule.Appearance, style)
                Catch
                End Try
            Next
            For Each sc In v.FormatConditions
                If Not sc.Enabled Then Continue For
                If Not sc.ApplyToRow AndAlso sc.Column IsNot c Then Continue For
                Dim ok As Boolean
                If sc.Condition = FormatConditionEnum.Expression Then
                    ok = ExpressionHolds(sc, sc.Expression, v, h)
                Else
                    ok = ConditionHolds(sc.Condition.ToString(), v.GetRowCellValue(h, sc.Column), sc.Value1, sc.Value2)
                End If
                If ok Then ApplyAppearance(sc.Appearance, style)
            Next
        End Sub

        Private Shared Function ConditionHolds(cond As String, value As Object, v1 As Object, v2 As Object) As Boolean
            Dim c1 = SafeCompare(value, v1)
            Select Case cond
                Case "Equal" : Return c1 = 0
                Case "NotEqual" : Return c1 <> 0
                Case "Less" : Return c1 < 0
                Case "Greater" : Return c1 > 0
                Case "LessOrEqual" : Return c1 <= 0
                Case "GreaterOrEqual" : Return c1 >= 0
                Case "Between" : Return c1 >= 0 AndAlso SafeCompare(value, v2) <= 0
                Case "NotBetween" : Return c1 < 0 OrElse SafeCompare(value, v2) > 0
            End Select
            Return False
        End Function

        Private Shared Function SafeCompare(a As Object, b As Object) As Integer
            If a IsNot Nothing AndAlso b IsNot Nothing AndAlso Not IsDBNull(a) AndAlso Not IsDBNull(b) AndAlso a.GetType() IsNot b.GetType() Then
                Try
                    b = Convert.ChangeType(b, a.GetType())
                Catch
                    Try
                        Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
                    Catch
                        Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
                    End Try
                End Try
            End If
            Return ColumnView.CompareValues(a, b)
        End Function

        Private Function ExpressionHolds(owner As Object, expr As String, v As ColumnView, h As Integer) As Boolean
            Dim row = v.GetDataRow(h)
            If row Is Nothing OrElse expr = "" Then Return False
            Dim rows As HashSet(Of DataRow) = Nothing
            If Not _ruleRows.TryGetValue(owner, rows) Then
                rows = New HashSet(Of DataRow)
                Try
                    For Each r As DataRowView In New DataView(row.Table, ColumnView.ToRowFilter(expr), "", DataViewRowState.CurrentRows)
                        rows.Add(r.Row)
                    Next
                Catch
                End Try
                _ruleRows(owner) = rows
            End If
            Return rows.Contains(row)
        End Function

        Private Sub ApplyAppearance(a As Object, style As DataGridViewCellStyle)
            If a Is Nothing Then Return
            Dim bc As Color = a.BackColor, fc As Color = a.ForeColor
            If Not bc.IsEmpty AndAlso bc <> Color.Transparent Then style.BackColor = bc
            If Not fc.IsEmpty Then style.ForeColor = fc
            If a.Options.UseFont Then style.Font = a.Font
        End Sub

        ''' <summary>The text of a group row (drawn across the whole row).</summary>
        Private Function GroupRowText(h As Integer) As String
            Dim gv = TryCast(_main, GridView)
            If gv Is Nothing Then Return ""
            Return New String(" "c, 4 * gv.GetRowLevel(h)) & If(gv.GetRowExpanded(h), "[-] ", "[+] ") & gv.GetGroupRowDisplayText(h)
        End Function

        Private Function IsGroupRowIndex(row As Integer) As Boolean
            If row < FilterOffset OrElse IsFooterRow(row) Then Return False
            Dim h = HandleOfRow(row)
            Return h < 0 AndAlso h <> InvalidRowHandle
        End Function

        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse Not IsGroupRowIndex(e.RowIndex) Then Return
            Dim sel = Rows(e.RowIndex).Selected
            Using b As New SolidBrush(If(sel, SystemColors.Highlight, Color.WhiteSmoke))
                e.Graphics.FillRectangle(b, e.CellBounds)
            End Using
            e.Graphics.DrawLine(Pens.Silver, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right, e.CellBounds.Bottom - 1)
            e.Handled = True
        End Sub

        Protected Overrides Sub OnRowPostPaint(e As DataGridViewRowPostPaintEventArgs)
            MyBase.OnRowPostPaint(e)
            If Not IsGroupRowIndex(e.RowIndex) Then Return
            Dim x = e.RowBounds.Left + If(RowHeadersVisible, RowHeadersWidth, 0) - HorizontalScrollingOffset
            Dim r As New Rectangle(x + 2, e.RowBounds.Top, Math.Max(e.RowBounds.Right - x - 2, 10), e.RowBounds.Height)
            Dim sel = Rows(e.RowIndex).Selected
            Using fb As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, GroupRowText(HandleOfRow(e.RowIndex)), fb, r, If(sel, SystemColors.HighlightText, Color.Navy), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis)
            End Using
        End Sub

        Protected Overrides Sub OnCellParsing(e As DataGridViewCellParsingEventArgs)
            MyBase.OnCellParsing(e)
            If e.ParsingApplied OrElse e.ColumnIndex < 0 OrElse Not TypeOf Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then Return
            Dim found As Boolean
            Dim key = LookupKey(TryCast(Columns(e.ColumnIndex).Tag, GridColumn), e.Value, found)
            If found Then
                e.Value = key
                e.ParsingApplied = True
            End If
        End Sub

        ''' <summary>The key (ValueMember) of the lookup column's entry whose text (DisplayMember) is the given one.</summary>
        Friend Shared Function LookupKey(c As GridColumn, text As Object, ByRef found As Boolean) As Object
            found = False
            Dim lk = If(c Is Nothing, Nothing, TryCast(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase))
            If lk Is Nothing Then Return Nothing
            Dim list = TryCast(ListBindingHelper.GetList(lk.DataSource), IList)
            If list Is Nothing Then Return Nothing
            Dim props = ListBindingHelper.GetListItemProperties(list)
            Dim pd = props.Find(lk.DisplayMember, True), pv = props.Find(lk.ValueMember, True)
            If pd Is Nothing OrElse pv Is Nothing Then Return Nothing
            For Each entry As Object In list
                If String.Equals(Convert.ToString(pd.GetValue(entry)), Convert.ToString(text), StringComparison.CurrentCultureIgnoreCase) Then
                    found = True
                    Return pv.GetValue(entry)
                End If
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            If e.RowIndex < FilterOffset Then
                If TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then e.Cancel = True
            ElseIf IsFooterRow(e.RowIndex) OrElse HandleOfRow(e.RowIndex) < 0 Then
                e.Cancel = True
            End If
            MyBase.OnCellBeginEdit(e)
        End Sub

        Protected Overrides Sub OnCellValuePushed(e As DataGridViewCellValueEventArgs)
            MyBase.OnCellValuePushed(e)
            Dim v = MainColumnView
            If v Is Nothing OrElse e.ColumnIndex < 0 Then Return
            Dim c = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            If e.RowIndex < FilterOffset Then
                SetAutoFilter(v, c, Convert.ToString(e.Value))
                Return
            End If
            Dim h = HandleOfRow(e.RowIndex)
            If h < 0 Then Return
            Try
                v.FocusedColumn = c
                v.SetRowCellValue(h, c, e.Value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        Private Sub SetAutoFilter(v As ColumnView, c As GridColumn, text As String)
            text = If(text, "").Trim()
            If text = "" Then
                c.FilterInfo = New ColumnFilterInfo()
            Else
                Dim t = v.GetColumnType(c)
                Dim esc = text.Replace("'", "''")
                Dim f As String
                If t Is GetType(String) OrElse t Is GetType(Object) OrElse t Is GetType(DateTime) OrElse Not IsNumeric(text) Then
                    f = "Contains([" & c.FieldName & "], '" & esc.Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]") & "')"
                Else
                    f = "[" & c.FieldName & "] = " & Convert.ToDecimal(text).ToString(Globalization.CultureInfo.InvariantCulture)
                End If
                c.FilterInfo = New ColumnFilterInfo(f, text)
                c._autoFilterText = text
            End If
            v.RaiseColumnFilterChanged()
        End Sub

        Protected Overrides Sub OnCurrentCellDirtyStateChanged(e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            If IsCurrentCellDirty AndAlso (TypeOf CurrentCell Is DataGridViewCheckBoxCell OrElse TypeOf CurrentCell Is DataGridViewComboBoxCell) Then
                Dim c = TryCast(Columns(CurrentCell.ColumnIndex).Tag, GridColumn)
                If c IsNot Nothing AndAlso c.ColumnEdit IsNot Nothing AndAlso CurrentCell.RowIndex >= FilterOffset Then c.ColumnEdit.RaiseEditValueChanged(EditingControl)
                CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            ColumnEditClick(e)
        End Sub

        Private Sub ColumnEditClick(e As DataGridViewCellEventArgs)
            If e.ColumnIndex < 0 OrElse e.RowIndex < FilterOffset OrElse HandleOfRow(e.RowIndex) < 0 Then Return
            Dim c = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            Dim be = If(c Is Nothing, Nothing, TryCast(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit))
            If be IsNot Nothing Then be.RaiseClick(Me, EventArgs.Empty)
        End Sub

        Friend Sub CommitCellEdit()
            If IsCurrentCellInEditMode Then
                CommitEdit(DataGridViewDataErrorContexts.Commit)
                EndEdit()
            End If
        End Sub

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            MyBase.OnDataError(False, e)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If _inSync OrElse CurrentCell Is Nothing Then Return
            Dim v = MainColumnView
            If v Is Nothing Then Return
            Dim c = TryCast(Columns(CurrentCell.ColumnIndex).Tag, GridColumn)
            If c IsNot Nothing Then v.FocusedColumn = c
            Dim h = HandleOfRow(CurrentCell.RowIndex)
            If h <> InvalidRowHandle AndAlso h <> v.FocusedRowHandle Then
                _inSync = True
                Try
                    v.FocusedRowHandle = h
                Finally
                    _inSync = False
                End Try
            End If
        End Sub

        Protected Overrides Sub OnSelectionChanged(e As EventArgs)
            MyBase.OnSelectionChanged(e)
            If _inSync OrElse Not MultiSelect Then Return
            Dim v = MainColumnView
            If v Is Nothing Then Return
            Dim hs As New List(Of Integer)
            For Each r As DataGridViewRow In SelectedRows
                Dim h = HandleOfRow(r.Index)
                If h >= 0 Then hs.Add(h)
            Next
            v.SetSelectionFromControl(hs)
        End Sub

        Protected Overrides Sub OnCellMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex > 0 Then Return
            ToggleGroup(e.RowIndex)
        End Sub

        Protected Overrides Sub OnCellMouseDoubleClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseDoubleClick(e)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex > 0 Then ToggleGroup(e.RowIndex)
        End Sub

        Private Sub ToggleGroup(row As Integer)
            Dim gv = TryCast(_main, GridView)
            If gv Is Nothing Then Return
            Dim h = HandleOfRow(row)
            If h >= 0 OrElse h = InvalidRowHandle OrElse IsFooterRow(row) Then Return
            gv.FocusedRowHandle = h
            gv.SetRowExpanded(h, Not gv.GetRowExpanded(h))
        End Sub

        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            Dim v = MainColumnView
            If v Is Nothing OrElse e.ColumnIndex < 0 Then Return
            Dim c = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            If e.Button = MouseButtons.Right Then
                ShowColumnMenu(v, c, e.Location, e.ColumnIndex)
                Return
            End If
            If c.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False OrElse e.Button <> MouseButtons.Left Then Return
            Dim order = If(c.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            v.BeginSort()
            Try
                If (ModifierKeys And Keys.Shift) = 0 AndAlso c.GroupIndex < 0 Then v.ClearSorting()
                c.SortOrder = order
            Finally
                v.EndSort()
            End Try
        End Sub

        Private Sub ShowColumnMenu(v As ColumnView, c As GridColumn, pt As Point, columnIndex As Integer)
            Dim m As New ContextMenuStrip()
            m.Items.Add("Ordem crescente", Nothing, Sub() c.SortOrder = ColumnSortOrder.Ascending)
            m.Items.Add("Ordem decrescente", Nothing, Sub() c.SortOrder = ColumnSortOrder.Descending)
            m.Items.Add("Limpar ordenação", Nothing, Sub() v.ClearSorting())
            Dim gv = TryCast(v, GridView)
            If gv IsNot Nothing AndAlso gv.OptionsCustomization.AllowGroup Then
                m.Items.Add(New ToolStripSeparator())
                If c.GroupIndex < 0 Then m.Items.Add("Agrupar por esta coluna", Nothing, Sub() c.Group()) Else m.Items.Add("Desagrupar", Nothing, Sub() c.UnGroup())
                m.Items.Add("Expandir todos", Nothing, Sub() gv.ExpandAllGroups())
                m.Items.Add("Recolher todos", Nothing, Sub() gv.CollapseAllGroups())
            End If
            If v.ActiveFilter.Count > 0 Then m.Items.Add("Limpar filtro", Nothing, Sub() v.ClearColumnsFilter())
            Dim r = GetCellDisplayRectangle(columnIndex, -1, False)
            m.Show(Me, New Point(r.X + pt.X, r.Y + pt.Y))
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            If _inSync Then Return
            Dim c = TryCast(e.Column.Tag, GridColumn)
            If c IsNot Nothing Then
                _inSync = True
                Try
                    c.Width = e.Column.Width
                Finally
                    _inSync = False
                End Try
            End If
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If _main IsNot Nothing Then _main.RaiseClick(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If _main IsNot Nothing Then _main.RaiseDoubleClick(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If _main IsNot Nothing Then _main.RaiseKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If _main IsNot Nothing Then _main.RaiseKeyPress(e)
        End Sub

        Friend Sub FillHitInfo(view As BaseView, pt As Point, hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo)
            If view IsNot _main Then Return
            Dim t = HitTest(pt.X, pt.Y)
            If t.ColumnIndex >= 0 AndAlso t.ColumnIndex < Columns.Count Then hi.Column = TryCast(Columns(t.ColumnIndex).Tag, GridColumn)
            hi.InColumn = t.Type = DataGridViewHitTestType.ColumnHeader
            If t.RowIndex >= 0 AndAlso Not IsFooterRow(t.RowIndex) Then
                hi.RowHandle = If(t.RowIndex < FilterOffset, AutoFilterRowHandle, HandleOfRow(t.RowIndex))
                hi.InRow = True
                hi.InRowCell = t.Type = DataGridViewHitTestType.Cell
                hi.InGroupRow = hi.RowHandle < 0 AndAlso hi.RowHandle <> AutoFilterRowHandle
            End If
        End Sub

        '----- printing -----

        Public Sub ShowPrintPreview()
            Using d As New PrintPreviewDialog()
                d.Document = CreatePrintDocument("")
                d.ShowDialog()
            End Using
        End Sub

        Public Sub Print()
            CreatePrintDocument("").Print()
        End Sub

        ''' <summary>A document with the main view's visible columns and rows as a table (group rows as text lines).</summary>
        Public Function CreatePrintDocument(title As String) As Printing.PrintDocument
            Dim doc As New Printing.PrintDocument()
            Dim row As Integer = 0
            AddHandler doc.BeginPrint, Sub() row = 0
            AddHandler doc.PrintPage,
                Sub(sender As Object, e As Printing.PrintPageEventArgs)
                    Dim v = MainColumnView
                    If v Is Nothing Then Return
                    Dim cols = v.VisibleColumns
                    Dim b = e.MarginBounds
                    Dim f = New Font("Tahoma", 8)
                    Dim fb = New Font(f, FontStyle.Bold)
                    Dim total = Math.Max(1, cols.Sum(Function(c) c.Width))
                    Dim y As Single = b.Top
                    Dim lh = f.GetHeight(e.Graphics) + 4
                    If title <> "" Then
                        e.Graphics.DrawString(title, New Font(f.FontFamily, 11, FontStyle.Bold), Brushes.Black, b.Left, y)
                        y += 2 * lh
                    End If
                    Dim drawRow = Sub(texts As IList(Of String), font As Font)
                                      Dim x As Single = b.Left
                                      For i = 0 To cols.Count - 1
                                          Dim w = CSng(b.Width * cols(i).Width / total)
                                          e.Graphics.DrawString(texts(i), font, Brushes.Black, New RectangleF(x, y, w - 2, lh))
                                          x += w
                                      Next
                                      y += lh
                                  End Sub
                    drawRow(cols.Select(Function(c) c.GetCaption()).ToList(), fb)
                    e.Graphics.DrawLine(Pens.Black, b.Left, y, b.Right, y)
                    Dim gv = TryCast(v, GridView)
                    While row < v.RowCount AndAlso y + lh < b.Bottom
                        Dim h = v.GetVisibleRowHandle(row)
                        If h < 0 Then
                            e.Graphics.DrawString(If(gv Is Nothing, "", gv.GetGroupRowDisplayText(h)), fb, Brushes.Black, b.Left, y)
                            y += lh
                        Else
                            drawRow(cols.Select(Function(c) v.GetRowCellDisplayText(h, c)).ToList(), f)
                        End If
                        row += 1
                    End While
                    If row >= v.RowCount AndAlso gv IsNot Nothing AndAlso gv.OptionsView.ShowFooter AndAlso y + lh < b.Bottom Then
                        e.Graphics.DrawLine(Pens.Black, b.Left, y, b.Right, y)
                        drawRow(cols.Select(Function(c) String.Join(" ", c.Summary.Where(Function(s) s.SummaryType <> SummaryItemType.None).Select(Function(s) s.GetDisplayText(s.SummaryValue)))).ToList(), fb)
                    End If
                    e.HasMorePages = row < v.RowCount
                End Sub
            Return doc
        End Function
    End Class

    ''' <summary>A combo cell of a lookup column: the chosen text goes back as its key.</summary>
    Friend Class LookupComboCell
        Inherits DataGridViewComboBoxCell
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Dim found As Boolean
            Dim key = GridControl.LookupKey(TryCast(OwningColumn.Tag, GridColumn), formattedValue, found)
            If found Then Return key
            If formattedValue Is Nothing OrElse Convert.ToString(formattedValue) = "" Then Return DBNull.Value
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    Partial Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Private ReadOnly _grid As GridControl
        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            If item.GridControl IsNot _grid Then item.GridControl = _grid
        End Sub
    End Class

    ''' <summary>A level of the grid's master-detail tree: its view shows the rows of its relation (GridControl.ShowDetail).</summary>
    Partial Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Partial Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Menu
    Partial Public Class GridViewMenu
        Inherits ContextMenuStrip
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Blending
    Partial Public Class XtraGridBlending
        Inherits Component
        Public Property GridControl As GridControl
        Public Property Enabled As Boolean
    End Class
End Namespace
