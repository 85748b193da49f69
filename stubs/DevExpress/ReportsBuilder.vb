' Stand-in for the DevExpress Reports controls used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ' Builds the pages of a report: margin and page bands on every page, report header and footer
    ' once, group headers and footers around their rows, the detail band once per row of its data
    ' (in columns when MultiColumn says so), and nested detail reports once per row of their member.
    ' Positions are hundredths of an inch on the page.
    Friend Class ReportBuilder

        Private Class RowCtx
            Public Member As String
            Public Row As Object
        End Class

        Private Class Scope
            Public Member As String
            Public Rows As List(Of Object)
        End Class

        Private Structure GrownItem
            Public Bottom As Single
            Public Shift As Single
        End Structure

        Private ReadOnly rpt As XtraReport
        Private ReadOnly ps As PrintingSystem
        Private ReadOnly k As Single
        Private pageSize As SizeF
        Private ml, mr, mt, mb As Single
        Private page As Page
        Private y As Single
        Private contentTop As Single
        Private pendingBreak As Boolean
        Private reportFooterOnPage As Boolean
        Private ReadOnly ctx As New List(Of RowCtx)
        Private ReadOnly scopes As New List(Of Scope)
        Private pageHeader As PageHeaderBand, pageFooter As PageFooterBand
        Private topMargin As TopMarginBand, bottomMargin As BottomMarginBand

        Public Sub New(rpt As XtraReport)
            Me.rpt = rpt
            ps = rpt.PrintingSystem
            k = 100.0! / If(rpt.Dpi > 0, rpt.Dpi, 100.0!)
        End Sub

        Public Sub Build()
            ps.Pages.Clear()
            Dim w = rpt.PageWidth * k, h = rpt.PageHeight * k
            ' A paper kind's own size turns for Landscape; a Custom page keeps the size the report sets.
            If rpt.Landscape AndAlso w < h AndAlso rpt.PaperKind <> DevExpress.Drawing.Printing.DXPaperKind.Custom Then
                Dim t = w : w = h : h = t
            End If
            pageSize = New SizeF(w, h)
            Dim m = If(rpt.Margins, New DevExpress.Drawing.DXMargins(100 / k, 100 / k, 100 / k, 100 / k))
            ml = m.Left * k : mr = m.Right * k : mt = m.Top * k : mb = m.Bottom * k
            pageHeader = rpt.Bands.OfType(Of PageHeaderBand)().FirstOrDefault()
            pageFooter = rpt.Bands.OfType(Of PageFooterBand)().FirstOrDefault()
            topMargin = rpt.Bands.OfType(Of TopMarginBand)().FirstOrDefault()
            bottomMargin = rpt.Bands.OfType(Of BottomMarginBand)().FirstOrDefault()
            If topMargin IsNot Nothing Then mt = topMargin.HeightF * k
            If bottomMargin IsNot Nothing Then mb = bottomMargin.HeightF * k
            NewPage()
            ProcessContainer(rpt, If(rpt.DataMember, ""), rpt.DataSource, True)
            ClosePage()
        End Sub

        ' ---------- pages ----------

        Private ReadOnly Property ContentBottom As Single
            Get
                Dim fh As Single = 0
                If pageFooter IsNot Nothing AndAlso pageFooter.Visible Then fh = pageFooter.HeightF * k
                Return pageSize.Height - mb - fh
            End Get
        End Property

        Private Sub NewPage()
            If page IsNot Nothing Then ClosePage()
            page = New Page With {.PageSize = pageSize, .Index = ps.Pages.Count, .Owner = ps}
            ps.Pages.Add(page)
            reportFooterOnPage = False
            pendingBreak = False
            If topMargin IsNot Nothing AndAlso topMargin.Visible Then
                Dim bricks As New List(Of Brick)
                LayoutChildren(topMargin, topMargin.HeightF * k, bricks, 0, 0)
                Place(bricks, ml, 0)
            End If
            y = mt
            Dim rh = rpt.Bands.OfType(Of ReportHeaderBand)().FirstOrDefault()
            If page.Index > 0 OrElse rh Is Nothing OrElse Not rh.Visible Then PrintPageHeader()
            contentTop = y
        End Sub

        ' On the first page the page header comes below the report header.
        Private Sub PrintPageHeader()
            If pageHeader Is Nothing OrElse Not pageHeader.Visible OrElse (page.Index = 0 AndAlso (pageHeader.PrintOn And PrintOnPages.NotWithReportHeader) <> 0) Then Return
            Dim bricks As New List(Of Brick)
            Dim h = LayoutChildren(pageHeader, pageHeader.HeightF * k, bricks, 0, 0)
            Place(bricks, ml, y)
            y += h
        End Sub

        Private Sub ClosePage()
            If pageFooter IsNot Nothing AndAlso pageFooter.Visible AndAlso Not (reportFooterOnPage AndAlso (pageFooter.PrintOn And PrintOnPages.NotWithReportFooter) <> 0) Then
                Dim bricks As New List(Of Brick)
                Dim h = LayoutChildren(pageFooter, pageFooter.HeightF * k, bricks, 0, 0)
                Place(bricks, ml, pageSize.Height - mb - h)
            End If
            If bottomMargin IsNot Nothing AndAlso bottomMargin.Visible Then
                Dim bricks As New List(Of Brick)
                LayoutChildren(bottomMargin, bottomMargin.HeightF * k, bricks, 0, 0)
                Place(bricks, ml, pageSize.Height - mb)
            End If
        End Sub

        Private Sub Place(bricks As List(Of Brick), dx As Single, dy As Single)
            For Each b In bricks
                b.Rect = New RectangleF(b.Rect.X + dx, b.Rect.Y + dy, b.Rect.Width, b.Rect.Height)
                page.Bricks.Add(b)
            Next
        End Sub

        Private Sub PrintBand(band As Band, Optional atBottom As Boolean = False)
            If band Is Nothing OrElse Not band.Visible Then Return
            If Not band.RaiseBeforePrint() Then Return
            Dim bricks As New List(Of Brick)
            Dim h = LayoutChildren(band, band.HeightF * k, bricks, 0, 0)
            If h <= 0 AndAlso bricks.Count = 0 Then Return
            If pendingBreak OrElse (band.PageBreak = PageBreak.BeforeBand AndAlso y > contentTop) Then NewPage()
            If y + h > ContentBottom AndAlso y > contentTop Then NewPage()
            If atBottom Then y = Math.Max(y, ContentBottom - h)
            If y + h > ContentBottom AndAlso bricks.Count > 1 Then
                PlaceSplit(bricks, h)
            Else
                Place(bricks, ml, y)
                y += h
            End If
            If band.PageBreak = PageBreak.AfterBand Then pendingBreak = True
            band.RaiseAfterPrint()
        End Sub

        ' A band taller than the page goes on over the next pages, cut between its bricks.
        Private Sub PlaceSplit(bricks As List(Of Brick), h As Single)
            Dim rest = bricks.OrderBy(Function(b) b.Rect.Y).ToList()
            Dim offset As Single = 0
            While rest.Count > 0
                Dim cut = offset + (ContentBottom - y)
                Dim now = rest.Where(Function(b) b.Rect.Bottom <= cut + 0.5! OrElse b.Rect.Y <= offset + 0.5!).ToList()
                Dim baseY = y
                For Each b In now
                    b.Rect = New RectangleF(b.Rect.X + ml, b.Rect.Y - offset + baseY, b.Rect.Width, b.Rect.Height)
                    page.Bricks.Add(b)
                    rest.Remove(b)
                Next
                If rest.Count = 0 Then
                    y = baseY + (h - offset)
                    Exit While
                End If
                offset = rest.Min(Function(b) b.Rect.Y)
                NewPage()
            End While
        End Sub

        ' ---------- data ----------

        Private Sub ProcessContainer(container As XtraReportBase, member As String, dataSource As Object, isRoot As Boolean)
            Dim rows = GetRows(dataSource, member)
            If rows.Count = 0 Then
                If isRoot Then
                    For i = 1 To Math.Max(0, container.ReportPrintOptions.DetailCountOnEmptyDataSource)
                        rows.Add(Nothing)
                    Next
                ElseIf container.ReportPrintOptions.PrintOnEmptyDataSource Then
                    rows.Add(Nothing)
                Else
                    Return
                End If
            End If
            Dim headers = container.Bands.OfType(Of GroupHeaderBand)().OrderByDescending(Function(b) b.Level).ToList()
            Dim footers = container.Bands.OfType(Of GroupFooterBand)().ToList()
            Dim detail = container.Bands.OfType(Of DetailBand)().FirstOrDefault()
            Dim subs = container.Bands.OfType(Of DetailReportBand)().OrderBy(Function(b) b.Level).ToList()
            scopes.Add(New Scope With {.Member = member, .Rows = rows})
            PushRow(member, rows(0))
            Dim rh = container.Bands.OfType(Of ReportHeaderBand)().FirstOrDefault()
            PrintBand(rh)
            If isRoot AndAlso rh IsNot Nothing AndAlso rh.Visible AndAlso page.Index = 0 Then
                PrintPageHeader()
                contentTop = y
            End If
            PopRow()
            PrintGroups(member, dataSource, headers, footers, 0, rows, detail, subs)
            PushRow(member, rows(rows.Count - 1))
            For Each f In footers.Where(Function(x) Not headers.Any(Function(hd) hd.Level = x.Level))
                PrintBand(f)
            Next
            Dim rf = container.Bands.OfType(Of ReportFooterBand)().FirstOrDefault()
            If rf IsNot Nothing AndAlso rf.Visible Then
                PrintBand(rf, rf.PrintAtBottom)
                If isRoot Then reportFooterOnPage = True
            End If
            PopRow()
            scopes.RemoveAt(scopes.Count - 1)
        End Sub

        Private Sub PrintGroups(member As String, dataSource As Object, headers As List(Of GroupHeaderBand), footers As List(Of GroupFooterBand), idx As Integer, rows As List(Of Object), detail As DetailBand, subs As List(Of DetailReportBand))
            If idx >= headers.Count Then
                PrintDetails(member, dataSource, rows, detail, subs)
                Return
            End If
            Dim hdr = headers(idx)
            Dim ftr = footers.FirstOrDefault(Function(f) f.Level = hdr.Level)
            For Each grp In SplitGroups(hdr, member, rows)
                scopes.Add(New Scope With {.Member = member, .Rows = grp})
                PushRow(member, grp(0))
                PrintBand(hdr)
                PopRow()
                PrintGroups(member, dataSource, headers, footers, idx + 1, grp, detail, subs)
                PushRow(member, grp(grp.Count - 1))
                PrintBand(ftr)
                PopRow()
                scopes.RemoveAt(scopes.Count - 1)
            Next
        End Sub

        Private Function SplitGroups(hdr As GroupHeaderBand, member As String, rows As List(Of Object)) As List(Of List(Of Object))
            Dim result As New List(Of List(Of Object))
            If hdr.GroupFields.Count = 0 Then
                result.Add(rows)
                Return result
            End If
            Dim keyOf = Function(r As Object) String.Join(ChrW(1), hdr.GroupFields.Select(Function(g) Convert.ToString(FieldOf(r, LastPart(g.FieldName)))))
            Dim ordered As IEnumerable(Of Object) = rows
            Dim sorted As IOrderedEnumerable(Of Object) = Nothing
            For Each g In hdr.GroupFields.Where(Function(x) x.SortOrder <> XRColumnSortOrder.None)
                Dim name = LastPart(g.FieldName)
                Dim sel = Function(r As Object) New SortKey(FieldOf(r, name))
                If sorted Is Nothing Then
                    sorted = If(g.SortOrder = XRColumnSortOrder.Descending, ordered.OrderByDescending(sel), ordered.OrderBy(sel))
                Else
                    sorted = If(g.SortOrder = XRColumnSortOrder.Descending, sorted.ThenByDescending(sel), sorted.ThenBy(sel))
                End If
            Next
            If sorted IsNot Nothing Then ordered = sorted
            Dim lastKey As String = Nothing
            For Each r In ordered
                Dim key = keyOf(r)
                If result.Count = 0 OrElse key <> lastKey Then result.Add(New List(Of Object))
                result(result.Count - 1).Add(r)
                lastKey = key
            Next
            Return result
        End Function

        Private Class SortKey
            Implements IComparable
            Private ReadOnly v As Object
            Public Sub New(v As Object)
                Me.v = If(IsDBNull(v), Nothing, v)
            End Sub
            Public Function CompareTo(obj As Object) As Integer Implements IComparable.CompareTo
                Dim o = DirectCast(obj, SortKey).v
                If v Is Nothing Then Return If(o Is Nothing, 0, -1)
                If o Is Nothing Then Return 1
                If TypeOf v Is IComparable AndAlso v.GetType() Is o.GetType() Then Return DirectCast(v, IComparable).CompareTo(o)
                Return String.Compare(v.ToString(), o.ToString(), StringComparison.CurrentCulture)
            End Function
        End Class

        Private Sub PrintDetails(member As String, dataSource As Object, rows As List(Of Object), detail As DetailBand, subs As List(Of DetailReportBand))
            Dim mc = If(detail IsNot Nothing, detail.MultiColumn, Nothing)
            Dim multi = mc IsNot Nothing AndAlso mc.Mode <> MultiColumnMode.None AndAlso (mc.ColumnCount > 1 OrElse mc.ColumnWidth > 0)
            Dim usable = pageSize.Width - ml - mr
            Dim sp = If(multi, mc.ColumnSpacing * k, 0)
            Dim n = 1, colW = usable
            If multi Then
                If mc.Mode = MultiColumnMode.UseColumnWidth AndAlso mc.ColumnWidth > 0 Then
                    colW = mc.ColumnWidth * k
                    n = Math.Max(1, CInt(Math.Floor((usable + sp) / (colW + sp))))
                Else
                    n = Math.Max(1, mc.ColumnCount)
                    colW = If(mc.ColumnWidth > 0, mc.ColumnWidth * k, (usable - sp * (n - 1)) / n)
                End If
            End If
            Dim col = 0, rowTop = y, rowH As Single = 0, colTop = y, maxY = y
            For Each row In rows
                PushRow(member, row)
                If detail IsNot Nothing AndAlso detail.Visible Then
                    If Not multi Then
                        PrintBand(detail)
                    ElseIf detail.RaiseBeforePrint() Then
                        Dim bricks As New List(Of Brick)
                        Dim h = LayoutChildren(detail, detail.HeightF * k, bricks, 0, 0)
                        If mc.Layout = ColumnLayout.AcrossThenDown Then
                            If col = 0 Then
                                If y + h > ContentBottom AndAlso y > contentTop Then NewPage()
                                rowTop = y : rowH = 0
                            End If
                            Place(bricks, ml + col * (colW + sp), rowTop)
                            rowH = Math.Max(rowH, h)
                            col += 1
                            y = rowTop + rowH
                            If col >= n Then col = 0
                        Else
                            If rowTop + h > ContentBottom AndAlso rowTop > colTop Then
                                col += 1 : rowTop = colTop
                                If col >= n Then
                                    NewPage() : col = 0 : colTop = y : rowTop = y : maxY = y
                                End If
                            End If
                            Place(bricks, ml + col * (colW + sp), rowTop)
                            rowTop += h
                            maxY = Math.Max(maxY, rowTop)
                            y = maxY
                        End If
                    End If
                End If
                For Each sb In subs
                    If sb.Visible AndAlso sb.RaiseBeforePrint() Then ProcessContainer(sb, If(sb.DataMember, ""), If(sb.DataSource, dataSource), False)
                Next
                PopRow()
            Next
        End Sub

        Private Sub PushRow(member As String, row As Object)
            ctx.Add(New RowCtx With {.Member = If(member, ""), .Row = row})
        End Sub

        Private Sub PopRow()
            ctx.RemoveAt(ctx.Count - 1)
        End Sub

        Private Shared Function LastPart(name As String) As String
            Dim i = If(name, "").LastIndexOf("."c)
            Return If(i >= 0, name.Substring(i + 1), If(name, ""))
        End Function

        Private Function GetRows(dataSource As Object, member As String) As List(Of Object)
            If dataSource Is Nothing Then Return New List(Of Object)
            If member <> "" Then
                For i = ctx.Count - 1 To 0 Step -1
                    Dim c = ctx(i)
                    If c.Row IsNot Nothing AndAlso c.Member <> "" AndAlso member.StartsWith(c.Member & ".", StringComparison.OrdinalIgnoreCase) Then
                        Return ChildRows(c.Row, member.Substring(c.Member.Length + 1).Split("."c))
                    End If
                Next
            End If
            Dim parts = If(member = "", New String() {}, member.Split("."c))
            Dim list = RootList(dataSource, If(parts.Length > 0, parts(0), ""))
            If parts.Length <= 1 Then Return list
            If list.Count = 0 Then Return list
            Return ChildRows(list(0), parts.Skip(1).ToArray())
        End Function

        Private Shared Function RootList(dataSource As Object, name As String) As List(Of Object)
            Dim result As New List(Of Object)
            Dim src = dataSource
            If TypeOf src Is BindingSource Then src = DirectCast(src, BindingSource).List
            If TypeOf src Is DataSet Then
                Dim ds = DirectCast(src, DataSet)
                Dim t = If(name <> "" AndAlso ds.Tables.Contains(name), ds.Tables(name), If(name = "" AndAlso ds.Tables.Count > 0, ds.Tables(0), Nothing))
                If t Is Nothing Then Return result
                src = t
            End If
            If TypeOf src Is DataTable Then src = DirectCast(src, DataTable).DefaultView
            If TypeOf src Is DataView Then
                For Each v As DataRowView In DirectCast(src, DataView)
                    result.Add(v.Row)
                Next
                Return result
            End If
            If TypeOf src Is IListSource Then src = DirectCast(src, IListSource).GetList()
            If TypeOf src Is IEnumerable AndAlso Not TypeOf src Is String Then
                For Each o In DirectCast(src, IEnumerable)
                    result.Add(If(TypeOf o Is DataRowView, DirectCast(o, DataRowView).Row, o))
                Next
            Else
                result.Add(src)
            End If
            Return result
        End Function

        Private Shared Function ChildRows(row As Object, rels As String()) As List(Of Object)
            Dim result As New List(Of Object)
            Dim r = TryCast(row, DataRow)
            For i = 0 To rels.Length - 1
                If r Is Nothing OrElse Not r.Table.ChildRelations.Contains(rels(i)) Then Return result
                Dim kids = r.GetChildRows(rels(i))
                If i = rels.Length - 1 Then
                    result.AddRange(kids)
                ElseIf kids.Length > 0 Then
                    r = kids(0)
                Else
                    Return result
                End If
            Next
            Return result
        End Function

        Private Shared Function FieldOf(row As Object, name As String) As Object
            If row Is Nothing Then Return Nothing
            If TypeOf row Is DataRow Then
                Dim r = DirectCast(row, DataRow)
                If r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Detached AndAlso r.Table Is Nothing Then Return Nothing
                If r.Table.Columns.Contains(name) Then Return r(name)
                Return Nothing
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(name, True)
            Return If(p IsNot Nothing, p.GetValue(row), Nothing)
        End Function

        Private Shared Function HasField(row As Object, name As String) As Boolean
            If TypeOf row Is DataRow Then Return DirectCast(row, DataRow).Table.Columns.Contains(name)
            Return row IsNot Nothing AndAlso TypeDescriptor.GetProperties(row).Find(name, True) IsNot Nothing
        End Function

        Private Shared Function Navigate(row As Object, path As String) As Object
            Dim parts = path.Split("."c)
            Dim r = row
            For i = 0 To parts.Length - 2
                Dim kids = ChildRows(r, {parts(i)})
                If kids.Count = 0 Then Return Nothing
                r = kids(0)
            Next
            Return FieldOf(r, parts(parts.Length - 1))
        End Function

        Private Function Resolve(member As String, bindingSource As Object) As Object
            If String.IsNullOrEmpty(member) Then Return Nothing
            If bindingSource Is Nothing Then
                For i = ctx.Count - 1 To 0 Step -1
                    Dim c = ctx(i)
                    If c.Row IsNot Nothing AndAlso c.Member <> "" AndAlso member.StartsWith(c.Member & ".", StringComparison.OrdinalIgnoreCase) Then
                        Return Navigate(c.Row, member.Substring(c.Member.Length + 1))
                    End If
                Next
                For i = ctx.Count - 1 To 0 Step -1
                    Dim row = ctx(i).Row
                    If row IsNot Nothing AndAlso HasField(row, member) Then Return FieldOf(row, member)
                    If TypeOf row Is DataRow AndAlso member.StartsWith(DirectCast(row, DataRow).Table.TableName & ".", StringComparison.OrdinalIgnoreCase) Then
                        Return Navigate(row, member.Substring(DirectCast(row, DataRow).Table.TableName.Length + 1))
                    End If
                Next
            End If
            Dim parts = member.Split("."c)
            Dim src = If(bindingSource, rpt.DataSource)
            If src Is Nothing Then Return Nothing
            If parts.Length > 1 Then
                Dim list = RootList(src, parts(0))
                If list.Count > 0 AndAlso (TypeOf src Is DataSet OrElse TypeOf src Is BindingSource) Then Return Navigate(list(0), String.Join(".", parts.Skip(1)))
            End If
            Dim root = RootList(src, "")
            Return If(root.Count > 0, Navigate(root(0), member), Nothing)
        End Function

        Private Function SummaryValue(s As XRSummary, member As String) As Object
            If scopes.Count = 0 Then Return Nothing
            Dim sc = scopes(scopes.Count - 1)
            If s.Running = SummaryRunning.Report Then
                sc = scopes.FirstOrDefault(Function(x) x.Member <> "" AndAlso member.StartsWith(x.Member & ".", StringComparison.OrdinalIgnoreCase))
                If sc Is Nothing Then sc = scopes(0)
            End If
            Dim values As New List(Of Object)
            For Each r In sc.Rows
                PushRow(sc.Member, r)
                Dim v = Resolve(member, Nothing)
                PopRow()
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then values.Add(v)
            Next
            Select Case s.Func
                Case SummaryFunc.Count, SummaryFunc.RecordNumber
                    Return values.Count
                Case SummaryFunc.DCount
                    Return values.Select(Function(v) v.ToString()).Distinct().Count()
                Case SummaryFunc.Min
                    Return values.OrderBy(Function(v) New SortKey(v)).FirstOrDefault()
                Case SummaryFunc.Max
                    Return values.OrderByDescending(Function(v) New SortKey(v)).FirstOrDefault()
            End Select
            Dim sum As Decimal = 0, n = 0
            For Each v In values
                If IsNumeric(v) Then sum += CDec(v) : n += 1
            Next
            If s.Func = SummaryFunc.Avg Then Return If(n > 0, sum / n, 0D)
            Return sum
        End Function

        Private Shared Function FormatValue(v As Object, fmt As String, nullText As String) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return If(nullText, "")
            If TypeOf v Is Byte() Then Return ""
            If Not String.IsNullOrEmpty(fmt) Then
                If fmt.Contains("{0") Then Return String.Format(fmt, v)
                If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(fmt, Nothing)
            End If
            Return v.ToString()
        End Function

        Private Function DisplayText(c As XRControl) As String
            Dim b = c.DataBindings("Text")
            If b Is Nothing Then Return If(c.Text, "")
            Dim fmt = If(b.FormatString <> "", b.FormatString, c.TextFormatString)
            Dim lbl = TryCast(c, XRLabel)
            Dim v As Object
            If lbl IsNot Nothing AndAlso lbl.Summary IsNot Nothing AndAlso lbl.Summary.Running <> SummaryRunning.None Then
                v = SummaryValue(lbl.Summary, b.DataMember)
                If lbl.Summary.FormatString <> "" Then fmt = lbl.Summary.FormatString
            Else
                v = Resolve(b.DataMember, b.DataSource)
            End If
            Return FormatValue(v, fmt, c.NullValueText)
        End Function

        Private Function BoundImage(c As XRPictureBox) As Image
            Dim b = If(c.DataBindings("Image"), c.DataBindings("ImageSource"))
            If b Is Nothing Then Return c.Image
            Dim v = Resolve(b.DataMember, b.DataSource)
            If TypeOf v Is Image Then Return DirectCast(v, Image)
            If TypeOf v Is Byte() AndAlso DirectCast(v, Byte()).Length > 0 Then
                Try
                    Return Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                Catch ex As Exception
                End Try
            End If
            Return Nothing
        End Function

        ' ---------- layout ----------

        Private Shared Function ShiftAt(grown As List(Of GrownItem), pos As Single) As Single
            Dim s As Single = 0
            For Each g In grown
                If g.Bottom <= pos + 0.01! AndAlso g.Shift > s Then s = g.Shift
            Next
            Return s
        End Function

        ' Lays out the children of a band, panel or cell; controls below a grown one move down with it.
        Private Function LayoutChildren(owner As XRControl, baseHeight As Single, bricks As List(Of Brick), ox As Single, oy As Single) As Single
            If Not owner.HasControls Then Return baseHeight
            Dim grown As New List(Of GrownItem)
            Dim maxBottom = baseHeight
            For Each c In owner.Controls.Where(Function(x) x.Visible).OrderBy(Function(x) x.TopF).ToList()
                If Not c.RaiseBeforePrint() Then Continue For
                Dim top = c.TopF * k, origH = c.HeightF * k
                Dim shift = ShiftAt(grown, top)
                Dim h = LayoutControl(c, ox + c.LeftF * k, oy + top + shift, bricks)
                grown.Add(New GrownItem With {.Bottom = top + origH, .Shift = shift + h - origH})
                maxBottom = Math.Max(maxBottom, top + shift + h)
                c.RaiseAfterPrint()
            Next
            Return Math.Max(maxBottom, baseHeight + ShiftAt(grown, baseHeight))
        End Function

        Private Function LayoutControl(c As XRControl, x As Single, top As Single, bricks As List(Of Brick)) As Single
            Dim w = c.WidthF * k, h = c.HeightF * k
            If TypeOf c Is XRTable Then Return LayoutTable(DirectCast(c, XRTable), x, top, bricks)
            If TypeOf c Is XRPanel Then
                Dim inner As New List(Of Brick)
                Dim ch = LayoutChildren(c, h, inner, x, top)
                If Not c.CanGrow Then ch = h
                bricks.Add(New VisualBrick With {.Rect = New RectangleF(x, top, w, ch), .BackColor = c.BackColor, .BorderColor = c.BorderColor, .BorderWidth = c.BorderWidth, .Sides = c.Borders})
                bricks.AddRange(inner)
                Return ch
            End If
            If TypeOf c Is XRPictureBox Then
                Dim p = DirectCast(c, XRPictureBox)
                bricks.Add(New ImageBrick With {.Image = BoundImage(p), .SizeMode = p.Sizing, .Rect = New RectangleF(x, top, w, h), .BackColor = c.BackColor, .BorderColor = c.BorderColor, .BorderWidth = c.BorderWidth, .Sides = c.Borders})
                Return h
            End If
            If TypeOf c Is XRLine Then
                Dim l = DirectCast(c, XRLine)
                bricks.Add(New LineBrick With {.Rect = New RectangleF(x, top, w, h), .ForeColor = c.ForeColor, .LineWidth = l.LineWidth * k, .Vertical = l.LineDirection = LineDirection.Vertical})
                Return h
            End If
            If TypeOf c Is XRShape Then
                bricks.Add(New ShapeBrick With {.Rect = New RectangleF(x, top, w, h), .ForeColor = c.ForeColor, .FillColor = DirectCast(c, XRShape).FillColor})
                Return h
            End If
            If TypeOf c Is XRPageInfo Then
                Dim pi = DirectCast(c, XRPageInfo)
                Dim b As New PageInfoBrick With {.PageInfo = pi.PageInfo, .Format = If(pi.TextFormatString <> "", pi.TextFormatString, pi.Format), .StartPageNumber = pi.StartPageNumber}
                StyleText(b, c, New RectangleF(x, top, w, h))
                b.StringFormat.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.NoClip
                bricks.Add(b)
                Return h
            End If
            If TypeOf c Is XRLabel Then
                Dim text = DisplayText(c)
                If TypeOf c Is XRCheckBox Then text = If(DirectCast(c, XRCheckBox).Checked, "[X] ", "[  ] ") & text
                Dim needed = h
                If c.CanGrow Then needed = Math.Max(h, TextHeight(c, text, w))
                If c.CanShrink AndAlso text = "" Then needed = 0
                Dim b As New TextBrick With {.Text = text}
                StyleText(b, c, New RectangleF(x, top, w, needed))
                bricks.Add(b)
                Return needed
            End If
            Return h
        End Function

        Private Function TextHeight(c As XRControl, text As String, w As Single) As Single
            If text = "" Then Return 0
            Dim p = c.Padding
            Dim pk = If(p.Dpi > 0, 100 / p.Dpi, 1)
            Return PrintUtil.Measure(text, PrintUtil.ToFont(c.Font), w - (p.Left + p.Right) * pk) + (p.Top + p.Bottom) * pk + 2
        End Function

        Private Shared Sub StyleText(b As TextBrick, c As XRControl, r As RectangleF)
            b.Rect = r
            b.FontOverride = PrintUtil.ToFont(c.Font)
            b.ForeColor = c.ForeColor : b.BackColor = c.BackColor : b.BorderColor = c.BorderColor
            b.BorderWidth = c.BorderWidth : b.Sides = c.Borders : b.Padding = c.Padding
            Dim a = c.TextAlignment.ToString()
            Dim sf As New BrickStringFormat(If(a.EndsWith("Center"), StringAlignment.Center, If(a.EndsWith("Right"), StringAlignment.Far, StringAlignment.Near)),
                                            If(a.StartsWith("Middle"), StringAlignment.Center, If(a.StartsWith("Bottom"), StringAlignment.Far, StringAlignment.Near)))
            If Not c.WordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            b.StringFormat = sf
        End Sub

        ' Rows share the table's height and cells the table's width by their weights; a row grows
        ' to the tallest text of its cells.
        Private Function LayoutTable(t As XRTable, x As Single, top As Single, bricks As List(Of Brick)) As Single
            Dim totalW = t.Rows.Sum(Function(r) r.Weight)
            If totalW <= 0 Then totalW = 1
            Dim tw = t.WidthF * k
            Dim cy = top
            For Each r In t.Rows.ToList()
                If Not r.Visible OrElse Not r.RaiseBeforePrint() Then Continue For
                Dim rh = CSng(t.HeightF * k * r.Weight / totalW)
                Dim cells = r.Cells.ToList()
                Dim cw = cells.Sum(Function(c) c.Weight)
                If cw <= 0 Then cw = 1
                Dim texts As New List(Of String)
                For Each c In cells
                    Dim wcell = CSng(tw * c.Weight / cw)
                    Dim text = If(c.Visible, DisplayText(c), "")
                    texts.Add(text)
                    If c.Visible AndAlso c.CanGrow Then rh = Math.Max(rh, TextHeight(c, text, wcell))
                Next
                Dim cx = x
                For i = 0 To cells.Count - 1
                    Dim c = cells(i)
                    Dim wcell = CSng(tw * c.Weight / cw)
                    If c.Visible AndAlso c.RaiseBeforePrint() Then
                        Dim b As New TextBrick With {.Text = texts(i)}
                        StyleText(b, c, New RectangleF(cx, cy, wcell, rh))
                        bricks.Add(b)
                        If c.HasControls Then
                            Dim inner As New List(Of Brick)
                            Dim ch = LayoutChildren(c, rh, inner, cx, cy)
                            bricks.AddRange(inner)
                            If ch > rh Then
                                b.Rect = New RectangleF(b.Rect.X, b.Rect.Y, b.Rect.Width, ch)
                            End If
                        End If
                    End If
                    cx += wcell
                Next
                cy += rh
            Next
            Return cy - top
        End Function

    End Class

End Namespace
