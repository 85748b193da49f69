' Stand-in for the DevExpress XtraCharts controls used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Enum ScaleType
        Qualitative = 0
        Numerical = 1
        DateTime = 2
        Auto = 3
    End Enum

    Public Enum ViewType
        Bar = 0
        Line = 1
    End Enum

    Public Enum SortingMode
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum SeriesPointKey
        Argument = 0
        Value_1 = 1
    End Enum

    Public Enum PieSeriesLabelPosition
        Outside = 0
        TwoColumns = 1
    End Enum

    Public Enum ResolveOverlappingMode
        None = 0
        [Default] = 1
    End Enum

    Public Enum LegendMarkerMode
        Marker = 0
        MarkerAndCheckBox = 1
    End Enum

    Public Enum FillMode
        Empty = 0
        Solid = 1
    End Enum

    ''' <summary>Settings objects the designer creates and initializes.</summary>
    Partial Public Class ChartElement
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class FillStyle
        Public Property FillMode As FillMode = FillMode.Empty
    End Class

    Partial Public Class BorderOptions
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
    End Class

    Partial Public Class SeriesLabelBase
        Inherits ChartElement
        Public Property TextPattern As String = ""
        Public Property ResolveOverlappingMode As ResolveOverlappingMode
        Public Property LineVisibility As DefaultBoolean = DefaultBoolean.Default
        Public Property LineLength As Integer = 10
        Public ReadOnly Property FillStyle As New FillStyle
    End Class

    Partial Public Class PieSeriesLabel
        Inherits SeriesLabelBase
        Public Property Position As PieSeriesLabelPosition = PieSeriesLabelPosition.Outside
    End Class
    Partial Public Class Pie3DSeriesLabel
        Inherits PieSeriesLabel
    End Class
    Partial Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
    End Class
    Partial Public Class PointSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Partial Public Class SeriesViewBase
        Inherits ChartElement
    End Class
    Partial Public Class PieSeriesView
        Inherits SeriesViewBase
    End Class
    Partial Public Class Pie3DSeriesView
        Inherits PieSeriesView
    End Class
    Partial Public Class SideBySideBarSeriesView
        Inherits SeriesViewBase
    End Class
    Partial Public Class LineSeriesView
        Inherits SeriesViewBase
    End Class

    Partial Public Class Diagram
        Inherits ChartElement
    End Class
    Partial Public Class SimpleDiagram3D
        Inherits Diagram
        Public Property RotationMatrixSerializable As String = ""
    End Class
    Partial Public Class Axis
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
        Public Property VisibleInPanesSerializable As String = ""
    End Class
    Partial Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Partial Public Class TopNOptions
        Public Property Enabled As Boolean
        Public Property Count As Integer = 5
        Public Property OthersArgument As String = ""
    End Class

    ''' <summary>One computed point: the argument shown and its value.</summary>
    Partial Public Class SeriesPoint
        ''' <summary>
        ''' Only one value is kept. A DevExpress SeriesPoint holds an array of values, so views that
        ''' need several values per point, such as range views, can use them.
        ''' </summary>
        Public Sub New(argument As Object, value As Double)
            Me.Argument = Convert.ToString(argument)
            Me.Value = value
        End Sub
        Public ReadOnly Property Argument As String
        Public ReadOnly Property Value As Double
    End Class

    Partial Public Class SeriesBase
        Inherits ChartElement
        Private _view As SeriesViewBase = New SideBySideBarSeriesView
        Public Property ArgumentDataMember As String = ""
        Public Property ArgumentScaleType As ScaleType = ScaleType.Auto
        Public Property ValueDataMembersSerializable As String = ""
        Public Property Label As SeriesLabelBase = New SideBySideBarSeriesLabel
        Public Property LabelsVisibility As DefaultBoolean = DefaultBoolean.Default
        Public Property LegendTextPattern As String = ""
        Public Property SeriesPointsSorting As SortingMode
        Public Property SeriesPointsSortingKey As SeriesPointKey
        Public ReadOnly Property TopNOptions As New TopNOptions
        Public Property View As SeriesViewBase
            Get
                Return _view
            End Get
            Set(value As SeriesViewBase)
                _view = If(value, New SideBySideBarSeriesView)
            End Set
        End Property
        Public Sub ChangeView(type As ViewType)
            Select Case type
                Case ViewType.Line : View = New LineSeriesView
                Case Else : View = New SideBySideBarSeriesView
            End Select
        End Sub
        Friend ReadOnly Property IsPie As Boolean
            Get
                Return TypeOf _view Is PieSeriesView
            End Get
        End Property
    End Class

    ''' <summary>A series: its points come from the rows of its data source (or the chart's).</summary>
    Partial Public Class Series
        Inherits SeriesBase
        Friend Chart As ChartControl
        Private _visible As Boolean = True
        Public Property Name As String = ""
        Public Property SeriesID As Integer
        Public Property DataSource As Object
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Chart IsNot Nothing Then Chart.Invalidate()
            End Set
        End Property

        ''' <summary>The points read from the data rows, sorted and cut to the top N as set.</summary>
        Public Function GetPoints() As List(Of SeriesPoint)
            Dim pts As New List(Of SeriesPoint)
            Dim src = If(DataSource, If(Chart IsNot Nothing, Chart.DataSource, Nothing))
            ' Only the first value member is read, which fits the bar and line views this stub
            ' offers. DevExpress binds one data member for each value the view needs.
            Dim valueMember = ValueDataMembersSerializable.Split(";"c)(0)
            If src Is Nothing OrElse ArgumentDataMember = "" OrElse valueMember = "" Then Return pts
            Dim list As IList = Nothing
            If TypeOf src Is IListSource Then list = CType(src, IListSource).GetList()
            If TypeOf src Is IList Then list = CType(src, IList)
            If list Is Nothing Then Return pts
            Dim props As PropertyDescriptorCollection = Nothing
            If TypeOf list Is ITypedList Then props = CType(list, ITypedList).GetItemProperties(Nothing)
            For Each o In list
                Dim ps = If(props, TypeDescriptor.GetProperties(o))
                Dim pa = ps.Find(ArgumentDataMember, True), pv = ps.Find(valueMember, True)
                If pa Is Nothing OrElse pv Is Nothing Then Continue For
                Dim v = pv.GetValue(o)
                Dim d As Double
                If v Is Nothing OrElse IsDBNull(v) OrElse Not Double.TryParse(Convert.ToString(v), d) Then Continue For
                Dim a = pa.GetValue(o)
                If TypeOf a Is Date AndAlso ArgumentScaleType = ScaleType.Qualitative Then a = CDate(a).ToString("d")
                pts.Add(New SeriesPoint(If(IsDBNull(a), "", a), d))
            Next
            If SeriesPointsSorting <> SortingMode.None Then
                Dim key As Func(Of SeriesPoint, Object) = If(SeriesPointsSortingKey = SeriesPointKey.Argument, Function(p) CObj(p.Argument), Function(p) CObj(p.Value))
                pts = If(SeriesPointsSorting = SortingMode.Ascending, pts.OrderBy(key).ToList(), pts.OrderByDescending(key).ToList())
            End If
            If TopNOptions.Enabled AndAlso pts.Count > TopNOptions.Count Then
                Dim ordered = pts.OrderByDescending(Function(p) p.Value).ToList()
                Dim top = ordered.Take(TopNOptions.Count).ToList()
                Dim kept = pts.Where(Function(p) top.Contains(p)).ToList()
                ' The others point is always appended here. DevExpress appends it only while
                ' TopNOptions.ShowOthers is set, which is on by default. Its TopNOptions can also
                ' choose points by a threshold value or percent, which this stub does not support.
                kept.Add(New SeriesPoint(TopNOptions.OthersArgument, ordered.Skip(TopNOptions.Count).Sum(Function(p) p.Value)))
                pts = kept
            End If
            Return pts
        End Function
    End Class

    Partial Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)
        Private ReadOnly _chart As ChartControl
        Friend Sub New(chart As ChartControl)
            _chart = chart
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
        Public Sub AddRange(series As Series())
            For Each s In series
                Add(s)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, s As Series)
            MyBase.InsertItem(index, s)
            s.Chart = _chart
            _chart.Invalidate()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _chart.Invalidate()
        End Sub
    End Class

    Partial Public Class ChartTitle
        Inherits ChartElement
        Private _font As Font = New Font("Tahoma", 12)
        Public Property Text As String = ""
        Public Property TitleID As Integer
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
        Friend ReadOnly Property Font As Font
            Get
                Return _font
            End Get
        End Property
        Public Property DXFont As DevExpress.Drawing.DXFont
            Get
                Return New DevExpress.Drawing.DXFont(_font)
            End Get
            Set(value As DevExpress.Drawing.DXFont)
                If value IsNot Nothing Then _font = value.ToFont()
            End Set
        End Property
    End Class

    Partial Public Class ChartTitleCollection
        Inherits System.Collections.ObjectModel.Collection(Of ChartTitle)
        Public Sub AddRange(titles As ChartTitle())
            For Each t In titles
                Add(t)
            Next
        End Sub
    End Class

    Partial Public Class Legend
        Public Property LegendID As Integer
        Public Property Name As String = ""
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
        Public Property BackColor As Color = Color.Empty
        Public Property MarkerMode As LegendMarkerMode
        Public ReadOnly Property Border As New BorderOptions
    End Class

    Partial Public Class ChartOptionsPrint
        Public Property SizeMode As DevExpress.XtraCharts.Printing.PrintSizeMode
    End Class

End Namespace

Namespace DevExpress.XtraCharts.Printing

    Public Enum PrintSizeMode
        None = 0
        Stretch = 1
    End Enum

End Namespace
