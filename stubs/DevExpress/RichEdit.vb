' Stand-in for the DevExpress RichEdit controls used by SyteLio (see README).
Imports System.Text.RegularExpressions

Namespace DevExpress.XtraRichEdit

    Public Enum RichEditViewType
        PrintLayout = 0
        Draft = 1
        Simple = 2
    End Enum

    Public Enum DocumentLayoutUnit
        Document = 0
        Twip = 1
        Pixel = 2
    End Enum

    ''' <summary>A rich text box; HtmlText is kept as given and shown as its text (paragraphs, line breaks, list items, table cells).</summary>
    Partial Public Class RichEditControl
        Inherits RichTextBox
        Private _html As String = ""
        Public Sub New()
            BorderStyle = BorderStyle.None
        End Sub
        Public Property ActiveViewType As RichEditViewType
        Public Property LayoutUnit As DocumentLayoutUnit
        Public Property HtmlText As String
            Get
                Return _html
            End Get
            Set(value As String)
                _html = If(value, "")
                Text = HtmlToText(_html)
            End Set
        End Property

        Friend Shared Function HtmlToText(html As String) As String
            Dim s = Regex.Replace(html, "<(script|style|head)[^>]*>.*?</\1\s*>", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<!--.*?-->", "", RegexOptions.Singleline)
            s = Regex.Replace(s, "\s+", " ")
            s = Regex.Replace(s, "<br\s*/?>", vbLf, RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "</(p|div|tr|h[1-6]|li|table)\s*>", vbLf, RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<li[^>]*>", "- ", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "</t[dh]\s*>", vbTab, RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<[^>]+>", "")
            s = Net.WebUtility.HtmlDecode(s).Replace(ChrW(160), " ")
            Dim lines = s.Split(ChrW(10)).Select(Function(l) l.Trim(" "c, ChrW(9), ChrW(160)))
            Return Regex.Replace(String.Join(vbLf, lines), "\n{3,}", vbLf & vbLf).Trim()
        End Function
    End Class

    ''' <summary>The comments pane of a rich edit control: a text box.</summary>
    Partial Public Class RichEditCommentControl
        Inherits RichTextBox
        Public Property ActiveViewType As RichEditViewType
        Public Property RichEditControl As RichEditControl
    End Class

End Namespace
