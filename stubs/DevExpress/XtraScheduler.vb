' Stand-in for DevExpress.XtraScheduler of the DevExpress WinForms suite, which can't be had here: the scheduler
' storage and its data. SchedulerStorage keeps the appointments and resources of the rows its bound DataSource
' holds (a BindingSource over tblAppointment and plResources), read and written through the Mappings and
' CustomFieldMappings the program sets, and raises AppointmentsInserted/Changed/Deleted for the changes made
' through it, which the program saves on. Written from the program's calls; the control and its views are in
' XtraScheduler.SchedulerControl.vb, the appointment form in XtraScheduler.UI.vb.
Imports System.ComponentModel
Imports System.Data

Namespace DevExpress.XtraScheduler

    Public Enum SchedulerGroupType
        None
        Resource
    End Enum

    ''' <summary>The views of the scheduler, numbered as the calendar settings keep the default view.</summary>
    Public Enum SchedulerViewType
        Day = 0
        Week = 1
        WorkWeek = 2
        Month = 3
    End Enum

    ''' <summary>
    ''' A single appointment, the pattern of a series (with its RecurrenceInfo), or one occurrence of
    ''' a series, which the storage makes from its pattern and does not keep.
    ''' </summary>
    Public Enum AppointmentType
        Normal = 0
        Pattern = 1
        Occurrence = 2
    End Enum

    Public Enum RecurrenceType
        Daily
        Weekly
        Monthly
    End Enum

    ''' <summary>A span of time from Start to End (End not included).</summary>
    Public Class TimeInterval
        Public Sub New(ByVal start As Date, ByVal [end] As Date)
            Me.Start = start
            Me.End = If([end] < start, start, [end])
        End Sub

        Public Sub New(ByVal start As Date, ByVal duration As TimeSpan)
            Me.New(start, start + duration)
        End Sub

        Public Shared ReadOnly Property Empty As TimeInterval
            Get
                Return New TimeInterval(Date.MinValue, Date.MinValue)
            End Get
        End Property

        Public ReadOnly Property Start As Date
        Public ReadOnly Property [End] As Date

        Public ReadOnly Property Duration As TimeSpan
            Get
                Return [End] - Start
            End Get
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Duration = TimeSpan.Zero
            End Get
        End Property

        ''' <summary>True when the two spans share some time, or when an empty span lies inside this one.</summary>
        Public Function IntersectsWith(ByVal interval As TimeInterval) As Boolean
            If interval.IsEmpty Then Return interval.Start >= Start AndAlso interval.Start < [End]
            Return interval.Start < [End] AndAlso interval.End > Start
        End Function
    End Class

    ''' <summary>A span of the day, from Start to End (as times since midnight; End may be 24:00).</summary>
    Public Class TimeOfDayInterval
        Public Sub New(ByVal start As TimeSpan, ByVal [end] As TimeSpan)
            Me.Start = start
            Me.End = If([end] < start, start, [end])
        End Sub

        ''' <summary>The whole day.</summary>
        Public Shared ReadOnly Property Day As TimeOfDayInterval
            Get
                Return New TimeOfDayInterval(TimeSpan.Zero, TimeSpan.FromDays(1))
            End Get
        End Property

        Public ReadOnly Property Start As TimeSpan
        Public ReadOnly Property [End] As TimeSpan

        Public ReadOnly Property Duration As TimeSpan
            Get
                Return [End] - Start
            End Get
        End Property
    End Class

    ''' <summary>
    ''' How a series repeats: every Periodicity days, weeks or months from its pattern's start, for
    ''' OccurrenceCount occurrences (0: with no end). Kept in the RecurrenceInfo column as text.
    ''' </summary>
    Public Class RecurrenceInfo
        Public Property Type As RecurrenceType = RecurrenceType.Weekly
        Public Property Periodicity As Integer = 1
        Public Property OccurrenceCount As Integer

        Public Overrides Function ToString() As String
            Return String.Format("{0};{1};{2}", Type, Periodicity, OccurrenceCount)
        End Function

        ''' <summary>The recurrence kept as text, or Nothing for text that holds none.</summary>
        Public Shared Function FromString(ByVal text As String) As RecurrenceInfo
            Dim parts() As String = If(text, "").Split(";"c)
            Dim info As New RecurrenceInfo
            If parts.Length <> 3 OrElse Not [Enum].IsDefined(GetType(RecurrenceType), parts(0)) OrElse
               Not Integer.TryParse(parts(1), info.Periodicity) OrElse Not Integer.TryParse(parts(2), info.OccurrenceCount) Then Return Nothing
            info.Type = DirectCast([Enum].Parse(GetType(RecurrenceType), parts(0)), RecurrenceType)
            info.Periodicity = Math.Max(1, info.Periodicity)
            Return info
        End Function

        ''' <summary>The start of occurrence number index (0 is the pattern's own start).</summary>
        Friend Function OccurrenceStart(ByVal patternStart As Date, ByVal index As Integer) As Date
            Select Case Type
                Case RecurrenceType.Daily : Return patternStart.AddDays(index * Periodicity)
                Case RecurrenceType.Weekly : Return patternStart.AddDays(7 * index * Periodicity)
                Case Else : Return patternStart.AddMonths(index * Periodicity)
            End Select
        End Function
    End Class

#Region "Appointments"
    ''' <summary>
    ''' The custom fields of an appointment by name (the CustomFieldMappings' names); a field never
    ''' set reads Nothing.
    ''' </summary>
    Public Class CustomFieldCollection
        Private ReadOnly _owner As Appointment
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal owner As Appointment)
            _owner = owner
        End Sub

        Default Public Property Item(ByVal name As String) As Object
            Get
                Dim value As Object = Nothing
                _values.TryGetValue(name, value)
                Return value
            End Get
            Set(ByVal value As Object)
                _values(name) = value
                _owner.OnChanged()
            End Set
        End Property

        Friend ReadOnly Property Names As ICollection(Of String)
            Get
                Return _values.Keys
            End Get
        End Property

        Friend Sub Load(ByVal name As String, ByVal value As Object)
            _values(name) = value
        End Sub
    End Class

    ''' <summary>
    ''' An appointment. Changes to one that its storage holds are written to its row and raise the
    ''' storage's AppointmentsChanged, at once or, between BeginUpdate and EndUpdate, once at the end.
    ''' </summary>
    Public Class Appointment
        Private _start As Date
        Private _end As Date
        Private _subject As String = ""
        Private _location As String = ""
        Private _description As String = ""
        Private _allDay As Boolean
        Private _labelId As Integer
        Private _statusId As Integer = 2
        Private _resourceId As Object
        Private _hasReminder As Boolean
        Private _reminderTimeBeforeStart As TimeSpan = TimeSpan.FromMinutes(15)
        Private _recurrenceInfo As RecurrenceInfo
        Private _updating As Integer
        Private _changed As Boolean
        Private _saving As Boolean

        Friend Storage As AppointmentStorage
        Friend Row As DataRow

        Public Sub New(ByVal type As AppointmentType)
            Me.Type = type
            _start = Date.Today.AddHours(Date.Now.Hour)
            _end = _start.AddMinutes(30)
            CustomFields = New CustomFieldCollection(Me)
        End Sub

        Public ReadOnly Property CustomFields As CustomFieldCollection
        Public Property Type As AppointmentType

        ''' <summary>For an occurrence, the pattern of its series.</summary>
        Public Property RecurrencePattern As Appointment
        ''' <summary>For an occurrence, its number in the series (0 is the first).</summary>
        Public Property RecurrenceIndex As Integer

        ''' <summary>The start; setting it moves the appointment and keeps its duration.</summary>
        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(ByVal value As Date)
                Dim length As TimeSpan = Duration
                _start = value
                _end = value + length
                OnChanged()
            End Set
        End Property

        Public Property [End] As Date
            Get
                Return _end
            End Get
            Set(ByVal value As Date)
                _end = If(value < _start, _start, value)
                OnChanged()
            End Set
        End Property

        Public Property Duration As TimeSpan
            Get
                Return _end - _start
            End Get
            Set(ByVal value As TimeSpan)
                [End] = _start + value
            End Set
        End Property

        Public Property Subject As String
            Get
                Return _subject
            End Get
            Set(ByVal value As String)
                _subject = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Location As String
            Get
                Return _location
            End Get
            Set(ByVal value As String)
                _location = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(ByVal value As String)
                _description = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property AllDay As Boolean
            Get
                Return _allDay
            End Get
            Set(ByVal value As Boolean)
                _allDay = value
                OnChanged()
            End Set
        End Property

        Public Property LabelId As Integer
            Get
                Return _labelId
            End Get
            Set(ByVal value As Integer)
                _labelId = value
                OnChanged()
            End Set
        End Property

        ''' <summary>How the time shows: 0 free, 1 tentative, 2 busy, 3 out of office.</summary>
        Public Property StatusId As Integer
            Get
                Return _statusId
            End Get
            Set(ByVal value As Integer)
                _statusId = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The Id of the resource (employee) the appointment is for, or Nothing.</summary>
        Public Property ResourceId As Object
            Get
                Return _resourceId
            End Get
            Set(ByVal value As Object)
                _resourceId = If(IsDBNull(value), Nothing, value)
                OnChanged()
            End Set
        End Property

        Public Property HasReminder As Boolean
            Get
                Return _hasReminder
            End Get
            Set(ByVal value As Boolean)
                _hasReminder = value
                OnChanged()
            End Set
        End Property

        Public Property ReminderTimeBeforeStart As TimeSpan
            Get
                Return _reminderTimeBeforeStart
            End Get
            Set(ByVal value As TimeSpan)
                _reminderTimeBeforeStart = value
                OnChanged()
            End Set
        End Property

        ''' <summary>How a pattern repeats; setting it makes a normal appointment a pattern, Nothing makes it normal again.</summary>
        Public Property RecurrenceInfo As RecurrenceInfo
            Get
                Return _recurrenceInfo
            End Get
            Set(ByVal value As RecurrenceInfo)
                _recurrenceInfo = value
                If Type <> AppointmentType.Occurrence Then Type = If(value Is Nothing, AppointmentType.Normal, AppointmentType.Pattern)
                OnChanged()
            End Set
        End Property

        Public Sub BeginUpdate()
            _updating += 1
        End Sub

        Public Sub EndUpdate()
            _updating -= 1
            If _updating = 0 AndAlso _changed Then OnChanged()
        End Sub

        Friend Sub OnChanged()
            If _updating > 0 Then
                _changed = True
            ElseIf Storage IsNot Nothing Then
                _changed = False
                Storage.OnAppointmentChanged(Me)
            End If
        End Sub

        ''' <summary>A copy of all fields, custom fields too, that no storage holds.</summary>
        Public Function Copy() As Appointment
            Dim result As New Appointment(Type)
            result.Assign(Me)
            For Each name As String In CustomFields.Names
                result.CustomFields.Load(name, CustomFields(name))
            Next
            result.RecurrencePattern = RecurrencePattern
            result.RecurrenceIndex = RecurrenceIndex
            Return result
        End Function

        ''' <summary>Takes the standard fields (not the custom fields) of another appointment.</summary>
        Friend Sub Assign(ByVal source As Appointment)
            BeginUpdate()
            _start = source.Start
            _end = source.End
            _subject = source.Subject
            _location = source.Location
            _description = source.Description
            _allDay = source.AllDay
            _labelId = source.LabelId
            _statusId = source.StatusId
            _resourceId = source.ResourceId
            _hasReminder = source.HasReminder
            _reminderTimeBeforeStart = source.ReminderTimeBeforeStart
            If source.Type <> AppointmentType.Occurrence Then RecurrenceInfo = source.RecurrenceInfo
            _changed = True
            EndUpdate()
        End Sub

        ''' <summary>True when the standard fields of the two appointments are the same.</summary>
        Friend Function SameFields(ByVal other As Appointment) As Boolean
            Return _start = other.Start AndAlso _end = other.End AndAlso _subject = other.Subject AndAlso
                _location = other.Location AndAlso _description = other.Description AndAlso _allDay = other.AllDay AndAlso
                _labelId = other.LabelId AndAlso _statusId = other.StatusId AndAlso Object.Equals(_resourceId, other.ResourceId) AndAlso
                _hasReminder = other.HasReminder AndAlso (Not _hasReminder OrElse _reminderTimeBeforeStart = other.ReminderTimeBeforeStart) AndAlso
                Convert.ToString(_recurrenceInfo) = Convert.ToString(other.RecurrenceInfo)
        End Function

        ''' <summary>Reads the fields from the row through the storage's mappings (not while they are being written to it).</summary>
        Friend Sub Load(ByVal map As AppointmentMappingInfo, ByVal customMappings As AppointmentCustomFieldMappingCollection)
            If _saving Then Return
            _start = CDate(ValueOr(map.Start, Date.Today))
            _end = CDate(ValueOr(map.End, _start))
            If _end < _start Then _end = _start
            _subject = CStr(ValueOr(map.Subject, ""))
            _location = CStr(ValueOr(map.Location, ""))
            _description = CStr(ValueOr(map.Description, ""))
            _allDay = CBool(ValueOr(map.AllDay, False))
            _labelId = CInt(ValueOr(map.Label, 0))
            _statusId = CInt(ValueOr(map.Status, 2))
            _resourceId = ValueOr(map.ResourceId, Nothing)
            Dim reminder As TimeSpan
            _hasReminder = TimeSpan.TryParse(CStr(ValueOr(map.ReminderInfo, "")), reminder)
            If _hasReminder Then _reminderTimeBeforeStart = reminder
            _recurrenceInfo = XtraScheduler.RecurrenceInfo.FromString(CStr(ValueOr(map.RecurrenceInfo, "")))
            Type = If(_recurrenceInfo Is Nothing, AppointmentType.Normal, AppointmentType.Pattern)
            For Each mapping As AppointmentCustomFieldMapping In customMappings
                CustomFields.Load(mapping.Name, If(Row.Table.Columns.Contains(mapping.Member), Row(mapping.Member), Nothing))
            Next
        End Sub

        Private Function ValueOr(ByVal member As String, ByVal [default] As Object) As Object
            If String.IsNullOrEmpty(member) OrElse Not Row.Table.Columns.Contains(member) OrElse IsDBNull(Row(member)) Then Return [default]
            Return Row(member)
        End Function

        ''' <summary>
        ''' Writes the fields to the row through the storage's mappings. Each column written reads the
        ''' rows again, so the fields not yet written are kept from being read back from the row.
        ''' </summary>
        Friend Sub Save(ByVal map As AppointmentMappingInfo, ByVal customMappings As AppointmentCustomFieldMappingCollection)
            _saving = True
            Try
                Write(map.Start, _start)
                Write(map.End, _end)
                Write(map.Subject, _subject)
                Write(map.Location, _location)
                Write(map.Description, _description)
                Write(map.AllDay, _allDay)
                Write(map.Label, _labelId)
                Write(map.Status, _statusId)
                Write(map.ResourceId, _resourceId)
                Write(map.ReminderInfo, If(_hasReminder, _reminderTimeBeforeStart.ToString(), Nothing))
                Write(map.RecurrenceInfo, If(_recurrenceInfo Is Nothing, Nothing, _recurrenceInfo.ToString()))
                Write(map.Type, CInt(Type))
                For Each mapping As AppointmentCustomFieldMapping In customMappings
                    Write(mapping.Member, CustomFields(mapping.Name))
                Next
            Finally
                _saving = False
            End Try
        End Sub

        Private Sub Write(ByVal member As String, ByVal value As Object)
            If String.IsNullOrEmpty(member) OrElse Not Row.Table.Columns.Contains(member) Then Return
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso Row.Table.Columns(member).DataType IsNot GetType(String)) Then value = DBNull.Value
            If Not Object.Equals(Row(member), value) Then Row(member) = value
        End Sub
    End Class

    ''' <summary>The columns of the data source that hold the appointments' standard fields.</summary>
    Public Class AppointmentMappingInfo
        Public Property Start As String = ""
        Public Property [End] As String = ""
        Public Property Subject As String = ""
        Public Property Location As String = ""
        Public Property Description As String = ""
        Public Property AllDay As String = ""
        Public Property Label As String = ""
        Public Property Status As String = ""
        Public Property ResourceId As String = ""
        Public Property ReminderInfo As String = ""
        Public Property RecurrenceInfo As String = ""
        Public Property Type As String = ""
    End Class

    ''' <summary>A custom field of the appointments (Name) and the data source column that holds it (Member).</summary>
    Public Class AppointmentCustomFieldMapping
        Public Sub New(ByVal name As String, ByVal member As String)
            Me.Name = name
            Me.Member = member
        End Sub

        Public Property Name As String
        Public Property Member As String
    End Class

    Public Class AppointmentCustomFieldMappingCollection
        Inherits System.Collections.ObjectModel.Collection(Of AppointmentCustomFieldMapping)
    End Class

    ''' <summary>
    ''' The appointments of a storage: one for each row of the bound DataSource (a BindingSource, data
    ''' view or data table), read again whenever those rows change.
    ''' </summary>
    Public Class AppointmentStorage
        Inherits BoundStorage

        Private ReadOnly _owner As SchedulerStorage
        Private ReadOnly _items As New List(Of Appointment)
        Private ReadOnly _byRow As New Dictionary(Of DataRow, Appointment)

        Friend Sub New(ByVal owner As SchedulerStorage)
            _owner = owner
        End Sub

        Public ReadOnly Property Mappings As New AppointmentMappingInfo
        Public ReadOnly Property CustomFieldMappings As New AppointmentCustomFieldMappingCollection

        Public ReadOnly Property Count As Integer
            Get
                EnsureLoaded()
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Appointment
            Get
                EnsureLoaded()
                Return _items(index)
            End Get
        End Property

        Friend ReadOnly Property Items As List(Of Appointment)
            Get
                EnsureLoaded()
                Return _items
            End Get
        End Property

        Public Function Contains(ByVal apt As Appointment) As Boolean
            Return apt IsNot Nothing AndAlso apt.Storage Is Me
        End Function

        Protected Overrides Sub Load(ByVal rows As List(Of DataRow))
            _items.Clear()
            Dim previous As New Dictionary(Of DataRow, Appointment)(_byRow)
            _byRow.Clear()
            For Each row As DataRow In rows
                Dim apt As Appointment = Nothing
                If Not previous.TryGetValue(row, apt) Then apt = New Appointment(AppointmentType.Normal) With {.Storage = Me, .Row = row}
                previous.Remove(row)
                apt.Load(Mappings, CustomFieldMappings)
                _items.Add(apt)
                _byRow(row) = apt
            Next
            For Each gone As Appointment In previous.Values
                gone.Storage = Nothing
                gone.Row = Nothing
            Next
        End Sub

        ''' <summary>Adds a new row for the appointment and raises AppointmentsInserted.</summary>
        Public Function Add(ByVal apt As Appointment) As Integer
            If Contains(apt) Then Return _items.IndexOf(apt)
            Dim table As DataTable = BoundTable()
            If table Is Nothing Then Throw New InvalidOperationException("The appointments have no data table to add to.")
            If apt.Type = AppointmentType.Occurrence Then apt.Type = AppointmentType.Normal
            apt.Row = table.NewRow()
            apt.Save(Mappings, CustomFieldMappings)
            _byRow(apt.Row) = apt
            apt.Storage = Me
            table.Rows.Add(apt.Row)
            _owner.RaiseAppointmentsEvent(SchedulerStorage.ChangeKind.Inserted, apt)
            Return Items.IndexOf(apt)
        End Function

        ''' <summary>Deletes the appointment's row and raises AppointmentsDeleted; an occurrence deletes its series.</summary>
        Public Sub Remove(ByVal apt As Appointment)
            If apt.Type = AppointmentType.Occurrence Then apt = apt.RecurrencePattern
            If Not Contains(apt) Then Return
            Dim row As DataRow = apt.Row
            _byRow.Remove(row)
            apt.Storage = Nothing
            row.Delete()
            _owner.RaiseAppointmentsEvent(SchedulerStorage.ChangeKind.Deleted, apt)
        End Sub

        Friend Sub OnAppointmentChanged(ByVal apt As Appointment)
            apt.Save(Mappings, CustomFieldMappings)
            _owner.RaiseAppointmentsEvent(SchedulerStorage.ChangeKind.Changed, apt)
        End Sub

        Protected Overrides Sub OnDataChanged()
            _owner.OnDataChanged()
        End Sub
    End Class
#End Region

#Region "Resources"
    ''' <summary>A resource (an employee) that appointments are for; Visible says whether the views show it.</summary>
    Public Class Resource
        Public Sub New(ByVal id As Object, ByVal caption As String)
            Me.Id = id
            Me.Caption = caption
        End Sub

        Public ReadOnly Property Id As Object
        Public Property Caption As String
        Public Property Color As Color = Color.Empty
        Public Property Visible As Boolean = True

        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    ''' <summary>The columns of the data source that hold the resources' fields (Color holds an OLE colour number).</summary>
    Public Class ResourceMappingInfo
        Public Property Id As String = ""
        Public Property Caption As String = ""
        Public Property Color As String = ""
        Public Property Image As String = ""
    End Class

    ''' <summary>The resources of a storage: one for each row of the bound DataSource.</summary>
    Public Class ResourceStorage
        Inherits BoundStorage

        Private ReadOnly _owner As SchedulerStorage
        Private ReadOnly _items As New List(Of Resource)

        Friend Sub New(ByVal owner As SchedulerStorage)
            _owner = owner
        End Sub

        Public ReadOnly Property Mappings As New ResourceMappingInfo

        Public ReadOnly Property Count As Integer
            Get
                EnsureLoaded()
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Resource
            Get
                EnsureLoaded()
                Return _items(index)
            End Get
        End Property

        Friend ReadOnly Property Items As List(Of Resource)
            Get
                EnsureLoaded()
                Return _items
            End Get
        End Property

        ''' <summary>The resource with this Id, or Nothing.</summary>
        Public Function GetResourceById(ByVal id As Object) As Resource
            If id Is Nothing OrElse IsDBNull(id) Then Return Nothing
            For Each res As Resource In Items
                If Object.Equals(res.Id, id) OrElse res.Id.ToString() = id.ToString() Then Return res
            Next
            Return Nothing
        End Function

        Protected Overrides Sub Load(ByVal rows As List(Of DataRow))
            ' A resource keeps its Visible setting while the rows are read again.
            Dim hidden As New List(Of String)
            For Each res As Resource In _items
                If Not res.Visible Then hidden.Add(res.Id.ToString())
            Next
            _items.Clear()
            For Each row As DataRow In rows
                Dim id As Object = Field(row, Mappings.Id)
                If id Is Nothing Then Continue For
                Dim res As New Resource(id, Convert.ToString(Field(row, Mappings.Caption)))
                Dim colour As Object = Field(row, Mappings.Color)
                If colour IsNot Nothing Then res.Color = ColorTranslator.FromOle(Convert.ToInt32(colour))
                res.Visible = Not hidden.Contains(id.ToString())
                _items.Add(res)
            Next
        End Sub

        Private Shared Function Field(ByVal row As DataRow, ByVal member As String) As Object
            If String.IsNullOrEmpty(member) OrElse Not row.Table.Columns.Contains(member) OrElse IsDBNull(row(member)) Then Return Nothing
            Return row(member)
        End Function

        Protected Overrides Sub OnDataChanged()
            _owner.OnDataChanged()
        End Sub
    End Class
#End Region

    ''' <summary>
    ''' The rows of a bound DataSource (with its DataMember): read when first asked for after the
    ''' source, or its rows, changed.
    ''' </summary>
    Public MustInherit Class BoundStorage
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _list As IBindingList
        Private _stale As Boolean = True

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                _dataMember = If(value, "")
                Rebind()
            End Set
        End Property

        Private Sub Rebind()
            If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf List_ListChanged
            _list = Nothing
            If _dataSource IsNot Nothing Then _list = TryCast(ListBindingHelper.GetList(_dataSource, _dataMember), IBindingList)
            If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf List_ListChanged
            List_ListChanged(Me, New ListChangedEventArgs(ListChangedType.Reset, -1))
        End Sub

        Private Sub List_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            _stale = True
            OnDataChanged()
        End Sub

        Protected MustOverride Sub Load(ByVal rows As List(Of DataRow))
        Protected MustOverride Sub OnDataChanged()

        ''' <summary>Reads the rows again now, even when they were not seen to change.</summary>
        Public Sub RefreshData()
            _stale = True
            EnsureLoaded()
        End Sub

        Protected Sub EnsureLoaded()
            If Not _stale Then Return
            _stale = False
            Dim rows As New List(Of DataRow)
            If _list IsNot Nothing Then
                For Each item As Object In _list
                    Dim row As DataRow = If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, TryCast(item, DataRow))
                    If row IsNot Nothing AndAlso row.RowState <> DataRowState.Deleted AndAlso row.RowState <> DataRowState.Detached Then rows.Add(row)
                Next
            End If
            Load(rows)
        End Sub

        ''' <summary>The data table under the bound list, which new rows go into.</summary>
        Protected Function BoundTable() As DataTable
            Dim list As Object = _list
            If TypeOf list Is BindingSource Then list = DirectCast(list, BindingSource).List
            Return If(TypeOf list Is DataView, DirectCast(list, DataView).Table, Nothing)
        End Function
    End Class

#Region "Storage"
    ''' <summary>The appointments that were inserted, changed or deleted through the storage.</summary>
    Public Class PersistentObjectsEventArgs
        Inherits EventArgs

        Public Sub New(ByVal objects As IList)
            Me.Objects = objects
        End Sub

        Public ReadOnly Property Objects As IList
    End Class

    Public Delegate Sub PersistentObjectsEventHandler(ByVal sender As Object, ByVal e As PersistentObjectsEventArgs)

    ''' <summary>
    ''' The scheduler's data: its appointments and resources, each bound to a data source. The
    ''' program saves the rows when AppointmentsInserted, AppointmentsChanged or AppointmentsDeleted
    ''' is raised.
    ''' </summary>
    Public Class SchedulerStorage
        Inherits Component
        Implements ISupportInitialize

        Friend Enum ChangeKind
            Inserted
            Changed
            Deleted
        End Enum

        Public Sub New()
            Appointments = New AppointmentStorage(Me)
            Resources = New ResourceStorage(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As ResourceStorage

        Public Event AppointmentsInserted As PersistentObjectsEventHandler
        Public Event AppointmentsChanged As PersistentObjectsEventHandler
        Public Event AppointmentsDeleted As PersistentObjectsEventHandler
        ''' <summary>Raised when the appointments or resources change, so that the views show them again.</summary>
        Friend Event DataChanged As EventHandler

        ''' <summary>A new appointment, which the storage holds once it is added to Appointments.</summary>
        Public Function CreateAppointment(ByVal type As AppointmentType) As Appointment
            Dim apt As New Appointment(type)
            For Each mapping As AppointmentCustomFieldMapping In Appointments.CustomFieldMappings
                apt.CustomFields.Load(mapping.Name, Nothing)
            Next
            Return apt
        End Function

        ''' <summary>
        ''' The appointments that fall in the interval, each series by its occurrences, sorted by
        ''' start; only those of the given resources, when resources are given (an appointment with no
        ''' resource belongs to every resource).
        ''' </summary>
        Public Function GetAppointments(ByVal interval As TimeInterval, Optional ByVal resources As IList(Of Resource) = Nothing) As List(Of Appointment)
            Dim result As New List(Of Appointment)
            For Each apt As Appointment In Appointments.Items
                If resources IsNot Nothing Then
                    Dim wanted As Boolean = False
                    For Each res As Resource In resources
                        If apt.ResourceId Is Nothing OrElse res.Id.ToString() = apt.ResourceId.ToString() Then wanted = True
                    Next
                    If Not wanted Then Continue For
                End If
                If apt.Type = AppointmentType.Pattern Then
                    AddOccurrences(apt, interval, result)
                ElseIf New TimeInterval(apt.Start, apt.End).IntersectsWith(interval) Then
                    result.Add(apt)
                End If
            Next
            result.Sort(Function(a, b) If(a.Start = b.Start, b.Duration.CompareTo(a.Duration), a.Start.CompareTo(b.Start)))
            Return result
        End Function

        Private Shared Sub AddOccurrences(ByVal pattern As Appointment, ByVal interval As TimeInterval, ByVal result As List(Of Appointment))
            Dim info As RecurrenceInfo = pattern.RecurrenceInfo
            Dim index As Integer = 0
            Do While info.OccurrenceCount = 0 OrElse index < info.OccurrenceCount
                Dim start As Date = info.OccurrenceStart(pattern.Start, index)
                If start >= interval.End AndAlso Not (interval.IsEmpty AndAlso start = interval.Start) Then Exit Do
                If New TimeInterval(start, start + pattern.Duration).IntersectsWith(interval) Then
                    Dim occurrence As Appointment = pattern.Copy()
                    occurrence.Type = AppointmentType.Occurrence
                    occurrence.RecurrencePattern = pattern
                    occurrence.RecurrenceIndex = index
                    occurrence.Start = start
                    result.Add(occurrence)
                End If
                index += 1
            Loop
        End Sub

        Friend Sub RaiseAppointmentsEvent(ByVal kind As ChangeKind, ByVal apt As Appointment)
            Dim e As New PersistentObjectsEventArgs(New Appointment() {apt})
            Select Case kind
                Case ChangeKind.Inserted : RaiseEvent AppointmentsInserted(Me, e)
                Case ChangeKind.Changed : RaiseEvent AppointmentsChanged(Me, e)
                Case ChangeKind.Deleted : RaiseEvent AppointmentsDeleted(Me, e)
            End Select
            OnDataChanged()
        End Sub

        Friend Sub OnDataChanged()
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
#End Region

End Namespace
