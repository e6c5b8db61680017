' Stand-in for DevExpress XtraScheduler (not available here): the scheduler storage, which reads
' appointments and resources from their mapped data sources and writes edited appointments back.
Namespace Global.DevExpress.XtraScheduler

    Public Enum DateTimeSavingMode
        Storage
    End Enum

    ''' <summary>
    ''' Only Normal exists here, while DevExpress also defines pattern, occurrence,
    ''' changed-occurrence and deleted-occurrence types for recurring appointments.
    ''' </summary>
    Public Enum AppointmentType
        Normal
    End Enum

    Public Class Appointment
        Public Property Subject As String = ""
        Public Property Description As String = ""
        Public Property Location As String = ""
        Public Property Start As Date
        Public Property [End] As Date
        Public Property AllDay As Boolean
        Public Property ResourceId As Object
        Public Property Type As AppointmentType
        ' The data row the appointment came from; Nothing for a new appointment.
        Friend Row As DataRow
    End Class

    Public Class AppointmentBaseCollection
        Inherits List(Of Appointment)
    End Class

    Public Class AppointmentCollection
        Inherits AppointmentBaseCollection
    End Class

    Public Class Resource
        Public Property Id As Object
        Public Property Caption As String = ""
    End Class

    Public Class ResourceCollection
        Inherits List(Of Resource)
    End Class

    Public Class PersistentObjectsEventArgs
        Inherits EventArgs
    End Class

    Public Class AppointmentMappingInfo
        Public Property AllDay As String
        Public Property Description As String
        Public Property [End] As String
        Public Property Label As String
        Public Property Location As String
        Public Property RecurrenceInfo As String
        Public Property ReminderInfo As String
        Public Property ResourceId As String
        Public Property Start As String
        Public Property Status As String
        Public Property Subject As String
        Public Property TimeZoneId As String
        Public Property Type As String
    End Class

    Public Class ResourceMappingInfo
        Public Property Caption As String
        Public Property Color As String
        Public Property Id As String
        Public Property Image As String
        Public Property ParentId As String
    End Class

    Public Class AppointmentDependencyMappingInfo
        Public Property DependentId As String
        Public Property ParentId As String
        Public Property Type As String
    End Class

    ' A data source (BindingSource, DataView or DataTable) whose rows the storage reads; any change
    ' of the list (Fill, edits, new rows) makes the items be read again.
    Public MustInherit Class PersistentObjectStorage
        Private _source As Object
        Private _list As ComponentModel.IBindingList
        Protected Stale As Boolean = True
        Friend ReadOnly Owner As SchedulerStorage

        Friend Sub New(owner As SchedulerStorage)
            Me.Owner = owner
        End Sub

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf ListChanged
                _source = value
                _list = TryCast(ListBindingHelper.GetList(value), ComponentModel.IBindingList)
                If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf ListChanged
                ListChanged(Nothing, Nothing)
            End Set
        End Property

        Friend Sub ListChanged(sender As Object, e As ComponentModel.ListChangedEventArgs)
            Stale = True
            Owner.OnDataChanged()
        End Sub

        Protected Function Rows() As List(Of DataRow)
            Dim r As New List(Of DataRow)
            If _list IsNot Nothing Then
                For Each o In _list
                    If TypeOf o Is DataRowView Then r.Add(CType(o, DataRowView).Row)
                Next
            End If
            Return r
        End Function

        Protected Function Table() As DataTable
            Dim l As Object = _list
            If TypeOf l Is BindingSource Then l = CType(l, BindingSource).List
            Return CType(l, DataView).Table
        End Function

        ' The value of a mapped column, Nothing when unmapped or null.
        Protected Shared Function Value(r As DataRow, col As String) As Object
            If String.IsNullOrEmpty(col) OrElse Not r.Table.Columns.Contains(col) OrElse r.IsNull(col) Then Return Nothing
            Return r(col)
        End Function

        Protected Shared Sub Put(r As DataRow, col As String, v As Object)
            If String.IsNullOrEmpty(col) OrElse Not r.Table.Columns.Contains(col) Then Return
            r(col) = If(v, DBNull.Value)
        End Sub
    End Class

    Public Class AppointmentStorage
        Inherits PersistentObjectStorage
        Private _items As New AppointmentCollection
        Public ReadOnly Property Mappings As New AppointmentMappingInfo

        Friend Sub New(owner As SchedulerStorage)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Items As AppointmentCollection
            Get
                If Stale Then
                    Stale = False
                    _items = New AppointmentCollection
                    For Each r In Rows()
                        Dim m = Mappings
                        ' Only subject, description, location, start, end, all-day and resource id
                        ' are read from a row. The label, status, recurrence, reminder, time-zone
                        ' and type mappings are ignored, so every loaded appointment keeps the
                        ' default Normal type. DevExpress, unlike this stub, fills those values
                        ' from their mapped columns.
                        _items.Add(New Appointment With {.Row = r, .Subject = CStr(If(Value(r, m.Subject), "")),
                            .Description = CStr(If(Value(r, m.Description), "")), .Location = CStr(If(Value(r, m.Location), "")),
                            .Start = CDate(If(Value(r, m.Start), Date.MinValue)), .End = CDate(If(Value(r, m.End), Date.MinValue)),
                            .AllDay = CBool(If(Value(r, m.AllDay), False)), .ResourceId = Value(r, m.ResourceId)})
                    Next
                End If
                Return _items
            End Get
        End Property

        ' Writes the appointment into its data row, or into a new row for a new appointment.
        Friend Sub Save(apt As Appointment)
            Dim m = Mappings, isNew = apt.Row Is Nothing
            Dim r = If(isNew, Table().NewRow(), apt.Row)
            If Not isNew Then r.BeginEdit()
            Put(r, m.Subject, apt.Subject)
            Put(r, m.Description, apt.Description)
            Put(r, m.Location, apt.Location)
            Put(r, m.Start, apt.Start)
            Put(r, m.End, apt.End)
            Put(r, m.AllDay, apt.AllDay)
            Put(r, m.ResourceId, apt.ResourceId)
            If isNew Then
                Put(r, m.Label, 0)
                Put(r, m.Status, 0)
                Put(r, m.Type, CInt(apt.Type))
            End If
            If isNew Then r.Table.Rows.Add(r) Else r.EndEdit()
            apt.Row = r
            Owner.OnSaved(isNew)
        End Sub

        Friend Sub Reload()
            ListChanged(Nothing, Nothing)
        End Sub
    End Class

    Public Class ResourceStorage
        Inherits PersistentObjectStorage
        Private _items As New ResourceCollection
        Public ReadOnly Property Mappings As New ResourceMappingInfo

        Friend Sub New(owner As SchedulerStorage)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Items As ResourceCollection
            Get
                If Stale Then
                    Stale = False
                    _items = New ResourceCollection
                    For Each r In Rows()
                        _items.Add(New Resource With {.Id = Value(r, Mappings.Id), .Caption = CStr(If(Value(r, Mappings.Caption), ""))})
                    Next
                End If
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The data source and mappings are only stored and nothing reads dependency rows, whereas
    ''' DevExpress loads appointment dependencies from this source.
    ''' </summary>
    Public Class AppointmentDependencyStorage
        Public Property DataSource As Object
        Public ReadOnly Property Mappings As New AppointmentDependencyMappingInfo
    End Class

    Public Class SchedulerStorage
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize

        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As ResourceStorage
        Public ReadOnly Property AppointmentDependencies As New AppointmentDependencyStorage
        Public Property DateTimeSavingMode As DateTimeSavingMode
        Public Property EnableTimeZones As Boolean
        Public Event AppointmentsInserted(sender As Object, e As PersistentObjectsEventArgs)
        Public Event AppointmentsChanged(sender As Object, e As PersistentObjectsEventArgs)
        Friend Event DataChanged As EventHandler

        Public Sub New()
            Appointments = New AppointmentStorage(Me)
            Resources = New ResourceStorage(Me)
        End Sub

        Public Sub New(container As ComponentModel.IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Return New Appointment With {.Type = type}
        End Function

        ' The appointments that overlap [start, end), earliest first.
        Public Function GetAppointments(start As Date, [end] As Date) As AppointmentBaseCollection
            Dim r As New AppointmentBaseCollection
            ' No recurring series is expanded into occurrences, as DevExpress does; each returned
            ' item is a stored appointment.
            r.AddRange(Appointments.Items.Where(Function(a) a.Start < [end] AndAlso (a.End > start OrElse a.Start >= start)).OrderBy(Function(a) a.Start))
            Return r
        End Function

        Friend Sub OnDataChanged()
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnSaved(isNew As Boolean)
            If isNew Then
                RaiseEvent AppointmentsInserted(Me, New PersistentObjectsEventArgs)
            Else
                RaiseEvent AppointmentsChanged(Me, New PersistentObjectsEventArgs)
            End If
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
