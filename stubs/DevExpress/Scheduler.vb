' Stand-in for the DevExpress XtraScheduler controls used by SyteLio (see README).
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace DevExpress.XtraScheduler

    Public Enum SchedulerViewType
        Day = 0
        Week = 1
        Month = 2
        WorkWeek = 3
        Timeline = 4
        FullWeek = 6
    End Enum

    Public Enum UsedAppointmentType
        None = 0
        Recurring = 1
        NonRecurring = 2
        All = 3
        Custom = 4
    End Enum

    Public Enum AppointmentType
        Normal = 0
        Pattern = 1
        Occurrence = 2
        ChangedOccurrence = 3
        DeletedOccurrence = 4
    End Enum

    Partial Public Class TimeOfDayInterval
        Public Sub New()
            Me.New(TimeSpan.Zero, TimeSpan.FromDays(1))
        End Sub
        Public Sub New(start As TimeSpan, [end] As TimeSpan)
            Me.Start = start
            Me.End = [end]
        End Sub
        Public Property Start As TimeSpan
        Public Property [End] As TimeSpan
    End Class

    Partial Public Class TimeRuler
    End Class

    Partial Public Class TimeRulerCollection
        Inherits System.Collections.ObjectModel.Collection(Of TimeRuler)
    End Class

    ''' <summary>Base of what a storage holds; keeps the data row the object was read from.</summary>
    Partial Public Class PersistentObject
        Friend Row As DataRow
        Public Function GetSourceObject(storage As SchedulerStorage) As Object
            If Row Is Nothing OrElse Row.RowState = DataRowState.Detached Then Return Nothing
            For Each rv As DataRowView In Row.Table.DefaultView
                If rv.Row Is Row Then Return rv
            Next
            Return Nothing
        End Function
    End Class

    Partial Public Class PersistentObjectCollection
        Inherits System.Collections.ObjectModel.Collection(Of PersistentObject)
    End Class

    ''' <summary>An appointment: bound to its data row through the storage's mappings once stored.</summary>
    Partial Public Class Appointment
        Inherits PersistentObject
        Friend Storage As AppointmentStorage
        Private ReadOnly _values As New Dictionary(Of String, Object)

        Friend Sub New(storage As AppointmentStorage)
            Me.Storage = storage
        End Sub

        Friend Function GetValue(role As String) As Object
            Dim col = If(Storage Is Nothing, Nothing, Storage.Mappings.Column(role))
            If Row IsNot Nothing AndAlso col IsNot Nothing AndAlso Row.Table.Columns.Contains(col) AndAlso Row.RowState <> DataRowState.Deleted Then
                Dim v = Row(col)
                Return If(IsDBNull(v), Nothing, v)
            End If
            Dim o As Object = Nothing
            _values.TryGetValue(role, o)
            Return o
        End Function

        Friend Sub SetValue(role As String, value As Object)
            _values(role) = value
            Dim col = If(Storage Is Nothing, Nothing, Storage.Mappings.Column(role))
            If Row IsNot Nothing AndAlso col IsNot Nothing AndAlso Row.Table.Columns.Contains(col) Then Row(col) = If(value, DBNull.Value)
        End Sub

        ''' <summary>
        ''' RecurrenceInfo and ReminderInfo are only copied and stored as raw column values. No
        ''' property exposes or parses them. The library's appointment reads them into recurrence
        ''' and reminder objects.
        ''' </summary>
        Friend Shared ReadOnly Roles As String() = {"Subject", "Location", "Description", "Start", "End", "AllDay", "Status", "Label", "ResourceId", "Type", "ReminderInfo", "RecurrenceInfo"}

        Public Property Subject As String
            Get
                Return CStr(If(GetValue("Subject"), ""))
            End Get
            Set(value As String)
                SetValue("Subject", If(value, ""))
            End Set
        End Property
        Public Property Location As String
            Get
                Return CStr(If(GetValue("Location"), ""))
            End Get
            Set(value As String)
                SetValue("Location", If(value, ""))
            End Set
        End Property
        Public Property Description As String
            Get
                Return CStr(If(GetValue("Description"), ""))
            End Get
            Set(value As String)
                SetValue("Description", If(value, ""))
            End Set
        End Property
        Public Property Start As Date
            Get
                Dim v = GetValue("Start")
                Return If(v Is Nothing, Date.MinValue, CDate(v))
            End Get
            Set(value As Date)
                SetValue("Start", value)
            End Set
        End Property
        Public Property [End] As Date
            Get
                Dim v = GetValue("End")
                Return If(v Is Nothing, Start, CDate(v))
            End Get
            Set(value As Date)
                SetValue("End", value)
            End Set
        End Property
        Public Property AllDay As Boolean
            Get
                Dim v = GetValue("AllDay")
                Return v IsNot Nothing AndAlso CBool(v)
            End Get
            Set(value As Boolean)
                SetValue("AllDay", value)
            End Set
        End Property
        Public Property StatusKey As Object
            Get
                Return If(GetValue("Status"), 0)
            End Get
            Set(value As Object)
                SetValue("Status", value)
            End Set
        End Property
        Public Property LabelKey As Object
            Get
                Return If(GetValue("Label"), 0)
            End Get
            Set(value As Object)
                SetValue("Label", value)
            End Set
        End Property
        Public Property ResourceId As Object
            Get
                Return GetValue("ResourceId")
            End Get
            Set(value As Object)
                SetValue("ResourceId", value)
            End Set
        End Property
        Public Property Type As AppointmentType
            Get
                Dim v = GetValue("Type")
                Return If(v Is Nothing, AppointmentType.Normal, CType(CInt(v), AppointmentType))
            End Get
            Set(value As AppointmentType)
                SetValue("Type", CInt(value))
            End Set
        End Property
        ''' <summary>An unstored copy with the same values.</summary>
        Public Function Copy() As Appointment
            Dim c As New Appointment(Storage)
            c.CopyFrom(Me)
            Return c
        End Function

        Public Sub CopyFrom(source As Appointment)
            For Each r In Roles
                SetValue(r, source.GetValue(r))
            Next
        End Sub
    End Class

    Partial Public Class AppointmentMappingInfo
        Public Property AllDay As String = ""
        Public Property Description As String = ""
        Public Property [End] As String = ""
        Public Property Label As String = ""
        Public Property Location As String = ""
        Public Property RecurrenceInfo As String = ""
        Public Property ReminderInfo As String = ""
        Public Property ResourceId As String = ""
        Public Property Start As String = ""
        Public Property Status As String = ""
        Public Property Subject As String = ""
        Public Property Type As String = ""
        Public Property AppointmentId As String = ""
        Friend Function Column(role As String) As String
            Dim c As String
            Select Case role
                Case "Subject" : c = Subject
                Case "Location" : c = Location
                Case "Description" : c = Description
                Case "Start" : c = Start
                Case "End" : c = [End]
                Case "AllDay" : c = AllDay
                Case "Status" : c = Status
                Case "Label" : c = Label
                Case "ResourceId" : c = ResourceId
                Case "Type" : c = Type
                Case "ReminderInfo" : c = ReminderInfo
                Case "RecurrenceInfo" : c = RecurrenceInfo
                Case Else : c = ""
            End Select
            Return If(String.IsNullOrEmpty(c), Nothing, c)
        End Function
    End Class

    Partial Public Class ResourceMappingInfo
        Public Property Id As String = ""
    End Class

    Partial Public Class ResourceCustomFieldMapping
        Public Sub New(name As String, member As String)
            Me.Name = name
            Me.Member = member
        End Sub
        Public Property Name As String
        Public Property Member As String
    End Class

    Partial Public Class ResourceCustomFieldMappingCollection
        Inherits System.Collections.ObjectModel.Collection(Of ResourceCustomFieldMapping)
    End Class

    Partial Public Class AppointmentLabel
        Public Sub New(color As Color, displayName As String, menuCaption As String)
            Me.Color = color
            Me.DisplayName = displayName
            Me.MenuCaption = menuCaption
        End Sub
        Public Property Color As Color
        Public Property DisplayName As String
        Public Property MenuCaption As String
    End Class

    Partial Public Class AppointmentLabelCollection
        Inherits System.Collections.ObjectModel.Collection(Of AppointmentLabel)
        Public Overloads Function Add(color As Color, displayName As String, menuCaption As String) As Integer
            Add(New AppointmentLabel(color, displayName, menuCaption))
            Return Count - 1
        End Function
    End Class

    ''' <summary>Reads a bound list (DataTable, DataView or BindingSource over one) as data rows.</summary>
    Partial Public Class PersistentObjectStorageBase
        Private _dataSource As Object
        Private _bound As IBindingList
        Friend Event DataChanged As EventHandler
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If _bound IsNot Nothing Then RemoveHandler _bound.ListChanged, AddressOf OnListChanged
                _dataSource = value
                _bound = TryCast(value, IBindingList)
                If _bound IsNot Nothing Then AddHandler _bound.ListChanged, AddressOf OnListChanged
                OnListChanged(Me, Nothing)
            End Set
        End Property
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' Only DataRowView entries become rows here, and other list elements are skipped. A bound
        ''' list of plain objects therefore yields no appointments, while the library's storage also
        ''' binds to such lists.
        ''' </summary>
        Friend Function SourceRows() As List(Of DataRow)
            Dim res As New List(Of DataRow)
            Dim list As IList = Nothing
            If TypeOf _dataSource Is IListSource Then
                list = CType(_dataSource, IListSource).GetList()
            ElseIf TypeOf _dataSource Is IList Then
                list = CType(_dataSource, IList)
            End If
            If list Is Nothing Then Return res
            For Each o In list
                If TypeOf o Is DataRowView Then res.Add(CType(o, DataRowView).Row)
            Next
            Return res
        End Function
        Friend Function Table() As DataTable
            If TypeOf _dataSource Is DataTable Then Return _dataSource
            If TypeOf _dataSource Is DataView Then Return CType(_dataSource, DataView).Table
            If TypeOf _dataSource Is BindingSource Then
                Dim l = CType(_dataSource, BindingSource).List
                If TypeOf l Is DataView Then Return CType(l, DataView).Table
            End If
            Return Nothing
        End Function
    End Class

    ''' <summary>The appointments of the bound rows; adding, changing and removing go to the rows and raise the storage's events.</summary>
    Partial Public Class AppointmentStorage
        Inherits PersistentObjectStorageBase
        Private ReadOnly _owner As SchedulerStorage
        Private ReadOnly _cache As New Dictionary(Of DataRow, Appointment)
        Friend Sub New(owner As SchedulerStorage)
            _owner = owner
        End Sub
        Public ReadOnly Property Mappings As New AppointmentMappingInfo
        Public ReadOnly Property Labels As New AppointmentLabelCollection

        Public ReadOnly Property Items As List(Of Appointment)
            Get
                Dim res As New List(Of Appointment)
                Dim rows = SourceRows()
                If _cache.Count > 2 * rows.Count + 16 Then
                    For Each k In _cache.Keys.Where(Function(r) Not rows.Contains(r)).ToList()
                        _cache.Remove(k)
                    Next
                End If
                For Each r In rows
                    Dim a As Appointment = Nothing
                    If Not _cache.TryGetValue(r, a) Then
                        a = New Appointment(Me) With {.Row = r}
                        _cache(r) = a
                    End If
                    res.Add(a)
                Next
                Return res
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return SourceRows().Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As Appointment
            Get
                Return Items(index)
            End Get
        End Property

        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Dim a As New Appointment(Me)
            a.Type = type
            Return a
        End Function

        ''' <summary>Writes the appointment into a new row of the bound table, then raises AppointmentsInserted.</summary>
        Public Function Add(apt As Appointment) As Integer
            ' With no bound DataTable this stub throws. The library's storage can also hold
            ' appointments in unbound mode, with no data source.
            Dim t = Table()
            If t Is Nothing Then Throw New InvalidOperationException("The appointment storage has no data table.")
            Dim r = t.NewRow()
            Dim values = Appointment.Roles.ToDictionary(Function(k) k, Function(k) apt.GetValue(k))
            apt.Storage = Me
            apt.Row = r
            If values("Type") Is Nothing Then values("Type") = CInt(AppointmentType.Normal)
            If values("Status") Is Nothing Then values("Status") = 0
            If values("Label") Is Nothing Then values("Label") = 0
            If values("AllDay") Is Nothing Then values("AllDay") = False
            For Each k In {"Subject", "Location", "Description"}
                If values(k) Is Nothing Then values(k) = ""
            Next
            For Each kv In values
                apt.SetValue(kv.Key, kv.Value)
            Next
            t.Rows.Add(r)
            _cache(r) = apt
            _owner.OnInserted(apt)
            Return Count - 1
        End Function

        ''' <summary>Copies the edited values into a stored appointment, raising AppointmentChanging and AppointmentsChanged.</summary>
        Friend Function Change(apt As Appointment, edited As Appointment) As Boolean
            If Not _owner.OnChanging(apt) Then Return False
            apt.CopyFrom(edited)
            _owner.OnChanged(apt)
            Return True
        End Function

        ''' <summary>Marks the appointment's row deleted, then raises AppointmentsDeleted.</summary>
        Public Sub Remove(apt As Appointment)
            If apt.Row Is Nothing OrElse apt.Row.RowState = DataRowState.Deleted OrElse apt.Row.RowState = DataRowState.Detached Then Return
            _cache.Remove(apt.Row)
            apt.Row.Delete()
            _owner.OnDeleted(apt)
        End Sub
    End Class

    Partial Public Class ResourceStorage
        Inherits PersistentObjectStorageBase
        Public ReadOnly Property Mappings As New ResourceMappingInfo
        Public ReadOnly Property CustomFieldMappings As New ResourceCustomFieldMappingCollection
    End Class

    Public Delegate Sub PersistentObjectsEventHandler(sender As Object, e As PersistentObjectsEventArgs)
    Public Delegate Sub PersistentObjectCancelEventHandler(sender As Object, e As PersistentObjectCancelEventArgs)

    Partial Public Class PersistentObjectsEventArgs
        Inherits EventArgs
        Public Sub New(objects As PersistentObjectCollection)
            Me.Objects = objects
        End Sub
        Public ReadOnly Property Objects As PersistentObjectCollection
    End Class

    Partial Public Class PersistentObjectCancelEventArgs
        Inherits CancelEventArgs
        Public Sub New(obj As PersistentObject)
            Me.Object = obj
        End Sub
        Public ReadOnly Property [Object] As PersistentObject
    End Class

    ''' <summary>The appointments and resources a scheduler shows.</summary>
    Partial Public Class SchedulerStorage
        Inherits Component
        Implements ISupportInitialize
        Public Event AppointmentsInserted As PersistentObjectsEventHandler
        Public Event AppointmentsChanged As PersistentObjectsEventHandler
        Public Event AppointmentsDeleted As PersistentObjectsEventHandler
        Public Event AppointmentChanging As PersistentObjectCancelEventHandler
        Friend Event DataChanged As EventHandler

        Public Sub New()
            Appointments = New AppointmentStorage(Me)
            AddHandler Appointments.DataChanged, Sub() RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub
        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As New ResourceStorage

        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Return Appointments.CreateAppointment(type)
        End Function

        Private Shared Function One(apt As Appointment) As PersistentObjectsEventArgs
            Dim c As New PersistentObjectCollection
            c.Add(apt)
            Return New PersistentObjectsEventArgs(c)
        End Function
        Friend Sub OnInserted(apt As Appointment)
            RaiseEvent AppointmentsInserted(Me, One(apt))
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub
        Friend Function OnChanging(apt As Appointment) As Boolean
            Dim e As New PersistentObjectCancelEventArgs(apt)
            RaiseEvent AppointmentChanging(Me, e)
            Return Not e.Cancel
        End Function
        Friend Sub OnChanged(apt As Appointment)
            RaiseEvent AppointmentsChanged(Me, One(apt))
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub OnDeleted(apt As Appointment)
            RaiseEvent AppointmentsDeleted(Me, One(apt))
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentCopy As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDrag As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDragBetweenResources As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentMultiSelect As Boolean = True
        Public Property AllowAppointmentResize As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowInplaceEditor As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentCreate As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentEdit As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDelete As UsedAppointmentType = UsedAppointmentType.All
    End Class

    Partial Public Class SchedulerViewBase
        Public Property Enabled As Boolean = True
    End Class

    Partial Public Class DayView
        Inherits SchedulerViewBase
        Public Property TopRowTime As TimeSpan
        Public Property VisibleTime As New TimeOfDayInterval(TimeSpan.Zero, TimeSpan.FromDays(1))
        Public ReadOnly Property TimeRulers As New TimeRulerCollection
    End Class

    Partial Public Class WorkWeekView
        Inherits DayView
    End Class

    Partial Public Class FullWeekView
        Inherits DayView
    End Class

    Partial Public Class YearView
        Inherits SchedulerViewBase
        Public Property UseOptimizedScrolling As Boolean = True
    End Class

    Partial Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As New DayView
        Public ReadOnly Property WorkWeekView As New WorkWeekView
        Public ReadOnly Property FullWeekView As New FullWeekView
        Public ReadOnly Property YearView As New YearView
    End Class

    Public Delegate Sub AppointmentFormEventHandler(sender As Object, e As AppointmentFormEventArgs)

    Partial Public Class AppointmentFormEventArgs
        Inherits EventArgs
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public Property OpenRecurrenceForm As Boolean
        Public Property Handled As Boolean
        Public Property DialogResult As DialogResult
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.Printing

    ''' <summary>Print settings of the scheduler; stored.</summary>
    Partial Public Class SchedulerPrintStyle
        Private _page As PageSettings
        Public Property AppointmentFont As Font = New Font("Tahoma", 8)
        Public Property HeadingsFont As Font = New Font("Tahoma", 10, FontStyle.Bold)
        Public ReadOnly Property PageSettings As PageSettings
            Get
                If _page Is Nothing Then _page = New PageSettings()
                Return _page
            End Get
        End Property
    End Class

    Partial Public Class DailyPrintStyle
        Inherits SchedulerPrintStyle
    End Class
    Partial Public Class WeeklyPrintStyle
        Inherits SchedulerPrintStyle
    End Class
    Partial Public Class MonthlyPrintStyle
        Inherits SchedulerPrintStyle
    End Class
    Partial Public Class TriFoldPrintStyle
        Inherits SchedulerPrintStyle
    End Class
    Partial Public Class CalendarDetailsPrintStyle
        Inherits SchedulerPrintStyle
    End Class
    Partial Public Class MemoPrintStyle
        Inherits SchedulerPrintStyle
    End Class

    Partial Public Class SchedulerPrintStyleCollection
        Inherits System.Collections.ObjectModel.Collection(Of SchedulerPrintStyle)
    End Class

End Namespace
