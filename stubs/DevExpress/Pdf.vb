' Stand-in for the DevExpress PDF viewer used by SyteLio (see README).
Imports System.Reflection

Namespace DevExpress.Pdf

    Public Delegate Sub PdfPasswordRequestedEventHandler(sender As Object, e As PdfPasswordRequestedEventArgs)

    Partial Public Class PdfPasswordRequestedEventArgs
        Inherits EventArgs
        Public Sub New(fileName As String)
            Me.FileName = fileName
        End Sub
        Public ReadOnly Property FileName As String
        Public Property PasswordString As String
    End Class

    ''' <summary>Reads a PDF's text with the PdfPig package (loaded by name, so this library builds without it).</summary>
    Friend Module PdfText
        ''' <summary>The text of each page: words joined by spaces, lines top to bottom. Nothing when a password is needed.</summary>
        Friend Function Extract(bytes As Byte(), password As String, ByRef needsPassword As Boolean) As List(Of String)
            Dim asm = Assembly.Load("UglyToad.PdfPig")
            Dim docType = asm.GetType("UglyToad.PdfPig.PdfDocument", True)
            Dim optType = asm.GetType("UglyToad.PdfPig.ParsingOptions", True)
            Dim opts = Activator.CreateInstance(optType)
            If Not String.IsNullOrEmpty(password) Then optType.GetProperty("Password").SetValue(opts, password)
            Dim doc As Object
            Try
                doc = docType.GetMethod("Open", {GetType(Byte()), optType}).Invoke(Nothing, {bytes, opts})
            Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing AndAlso ex.InnerException.GetType().Name = "PdfDocumentEncryptedException"
                needsPassword = True
                Return Nothing
            Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing
                Throw ex.InnerException
            End Try
            Dim pages As New List(Of String)
            Try
                For Each page In CType(doc.GetPages(), IEnumerable)
                    Dim words As New List(Of Tuple(Of Double, Double, Double, String))
                    For Each w In CType(page.GetWords(), IEnumerable)
                        Dim box = w.BoundingBox
                        words.Add(Tuple.Create(CDbl(box.Bottom), CDbl(box.Left), Math.Max(1.0, CDbl(box.Height)), CStr(w.Text)))
                    Next
                    pages.Add(String.Join(vbCrLf, Lines(words)))
                Next
            Finally
                doc.Dispose()
            End Try
            Return pages
        End Function

        ''' <summary>Groups words whose baselines lie within half a word height into lines.</summary>
        Private Function Lines(words As List(Of Tuple(Of Double, Double, Double, String))) As List(Of String)
            Dim rows As New List(Of List(Of Tuple(Of Double, Double, Double, String)))
            For Each w In words.OrderByDescending(Function(x) x.Item1).ThenBy(Function(x) x.Item2)
                Dim last = If(rows.Count > 0, rows(rows.Count - 1), Nothing)
                If last IsNot Nothing AndAlso Math.Abs(last(0).Item1 - w.Item1) <= Math.Min(last(0).Item3, w.Item3) / 2 Then
                    last.Add(w)
                Else
                    rows.Add(New List(Of Tuple(Of Double, Double, Double, String)) From {w})
                End If
            Next
            Return rows.Select(Function(r) String.Join(" ", r.OrderBy(Function(x) x.Item2).Select(Function(x) x.Item4))).ToList()
        End Function
    End Module

End Namespace

Namespace DevExpress.XtraPdfViewer

    Public Enum PdfZoomMode
        Custom = 0
        ActualSize = 1
        FitToWidth = 2
        FitToVisible = 3
        PageLevel = 4
    End Enum

    Public Enum PdfNavigationPaneVisibility
        [Default] = 0
        Hidden = 1
        Collapsed = 2
        Expanded = 3
        Visible = 4
    End Enum

    ''' <summary>
    ''' Shows a PDF's text, page by page; SelectAllText and CopyToClipboard put that text on the clipboard.
    ''' An encrypted file raises PasswordRequested until a handler gives the password or gives up.
    ''' </summary>
    Partial Public Class PdfViewer
        Inherits DevExpress.XtraEditors.XtraUserControl
        Private ReadOnly _box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .BackColor = Color.White}
        Private _pages As New List(Of String)
        Private _selected As Boolean
        Private _zoom As Single = 100
        Public Event PasswordRequested As DevExpress.Pdf.PdfPasswordRequestedEventHandler

        Public Sub New()
            Controls.Add(_box)
        End Sub

        Public Property ZoomMode As PdfZoomMode = PdfZoomMode.PageLevel
        Public Property NavigationPaneInitialVisibility As PdfNavigationPaneVisibility
        Public Property DetachStreamAfterLoadComplete As Boolean
        Public Property ZoomFactor As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                If value <= 0 Then Return
                _zoom = value
                _box.Font = New Font(Font.FontFamily, Math.Max(4.0F, Font.Size * value / 100))
            End Set
        End Property
        Private ReadOnly Property DocumentText As String
            Get
                Return String.Join(vbCrLf, _pages)
            End Get
        End Property

        Public Sub LoadDocument(path As String)
            LoadDocument(IO.File.ReadAllBytes(path), path)
        End Sub

        Public Sub LoadDocument(stream As IO.Stream)
            Using ms As New IO.MemoryStream
                stream.CopyTo(ms)
                LoadDocument(ms.ToArray(), "")
            End Using
        End Sub

        Private Sub LoadDocument(bytes As Byte(), path As String)
            Dim password As String = Nothing
            Do
                Dim needs = False
                Dim pages = DevExpress.Pdf.PdfText.Extract(bytes, password, needs)
                If Not needs Then
                    _pages = pages
                    Exit Do
                End If
                Dim e As New DevExpress.Pdf.PdfPasswordRequestedEventArgs(path)
                RaiseEvent PasswordRequested(Me, e)
                If String.IsNullOrEmpty(e.PasswordString) Then Throw New UnauthorizedAccessException("The document is protected by a password.")
                password = e.PasswordString
            Loop
            _selected = False
            _box.Text = String.Join(vbCrLf & New String("-"c, 40) & vbCrLf, _pages)
            _box.Select(0, 0)
        End Sub

        Public Sub SelectAllText()
            _selected = _pages.Count > 0
            _box.SelectAll()
        End Sub

        Public Sub ClearSelection()
            _selected = False
            _box.Select(0, 0)
        End Sub

        ''' <summary>Copies the selected text (all of it after SelectAllText) to the clipboard.</summary>
        Public Sub CopyToClipboard()
            Dim text = If(_selected, DocumentText, _box.SelectedText)
            If String.IsNullOrEmpty(text) Then Return
            Clipboard.SetText(text)
        End Sub

        ''' <summary>Prints the document's text, page by page, after the print dialog.</summary>
        Public Sub Print()
            Dim pageIndex = 0, lineIndex = 0
            Dim lines = _pages.Select(Function(p) p.Split({vbCrLf}, StringSplitOptions.None)).ToList()
            Using doc As New System.Drawing.Printing.PrintDocument, dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                AddHandler doc.PrintPage, Sub(s, e)
                                              Dim y As Single = e.MarginBounds.Top
                                              Do While pageIndex < lines.Count
                                                  Do While lineIndex < lines(pageIndex).Length
                                                      If y + Font.Height > e.MarginBounds.Bottom Then e.HasMorePages = True : Return
                                                      e.Graphics.DrawString(lines(pageIndex)(lineIndex), Font, Brushes.Black, e.MarginBounds.Left, y)
                                                      y += Font.Height
                                                      lineIndex += 1
                                                  Loop
                                                  pageIndex += 1 : lineIndex = 0
                                                  e.HasMorePages = pageIndex < lines.Count
                                                  Return
                                              Loop
                                          End Sub
                If dlg.ShowDialog() = DialogResult.OK Then doc.Print()
            End Using
        End Sub
    End Class

End Namespace
