' Stand-in for DevExpress XtraScheduler (not available here): the scheduler control and its views.
' It draws the days of the visible range as columns with the appointments as labelled boxes, moves
' between periods, and on double-click raises EditAppointmentFormShowing; on OK the appointment
' goes back into its data row. It has no built-in editor: unhandled, the event opens nothing.
Namespace Global.DevExpress.XtraScheduler

    Public Enum SchedulerViewType
        Day
        Week
        Timeline
        WorkWeek
        FullWeek
        Gantt
    End Enum

    ''' <summary>
    ''' Carries no settings, and rulers added to TimeRulers change nothing in the drawing, which
    ''' always paints one hour column, unlike DevExpress, where each TimeRuler adds its own ruler to
    ''' the day view.
    ''' </summary>
    Public Class TimeRuler
    End Class

    Public Class TimeRulerCollection
        Inherits List(Of TimeRuler)
    End Class

    Public Class AppointmentFormEventArgs
        Inherits EventArgs
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property OpenRecurrenceForm As Boolean
        Public Property DialogResult As DialogResult
        Public Property Handled As Boolean
    End Class

    ' A view shows Days days: from the start date (one day) or from the Monday of its week.
    Public Class SchedulerViewBase
        Private _enabled As Boolean = True
        Friend ReadOnly Control As SchedulerControl
        Friend ReadOnly Days As Integer

        Friend Sub New(control As SchedulerControl, days As Integer)
            Me.Control = control
            Me.Days = days
        End Sub

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Control.UpdateItems()
            End Set
        End Property

        Friend ReadOnly Property FirstDay As Date
            Get
                Dim d = Control.StartDate.Date
                ' Weeks always begin on Monday here: a Wednesday start date gives the Monday two
                ' days before, as (3 + 6) Mod 7 = 2, whereas DevExpress takes the first day of the
                ' week from its settings.
                Return If(Days = 1, d, d.AddDays(-((CInt(d.DayOfWeek) + 6) Mod 7)))
            End Get
        End Property

        ' The appointments displayed in the view.
        Public Function GetAppointments() As AppointmentBaseCollection
            If Control.DataStorage Is Nothing Then Return New AppointmentBaseCollection
            Return Control.DataStorage.GetAppointments(FirstDay, FirstDay.AddDays(Days))
        End Function
    End Class

    Public Class DayView
        Inherits SchedulerViewBase
        Public ReadOnly Property TimeRulers As New TimeRulerCollection
        Friend Sub New(control As SchedulerControl, Optional days As Integer = 1)
            MyBase.New(control, days)
        End Sub
    End Class

    Public Class WorkWeekView
        Inherits DayView
        Friend Sub New(control As SchedulerControl)
            MyBase.New(control, 5)
        End Sub
    End Class

    Public Class FullWeekView
        Inherits DayView
        Friend Sub New(control As SchedulerControl)
            MyBase.New(control, 7)
        End Sub
    End Class

    ''' <summary>
    ''' Drawn as seven day columns with an hour grid just like FullWeekView, unlike the DevExpress
    ''' week view, which shows the days as cells listing their appointments.
    ''' </summary>
    Public Class WeekView
        Inherits SchedulerViewBase
        Friend Sub New(control As SchedulerControl)
            MyBase.New(control, 7)
        End Sub
    End Class

    ''' <summary>
    ''' Also drawn as seven day columns with an hour grid, unlike the DevExpress timeline, which
    ''' lays time out along a horizontal scale.
    ''' </summary>
    Public Class TimelineView
        Inherits SchedulerViewBase
        Friend Sub New(control As SchedulerControl)
            MyBase.New(control, 7)
        End Sub
    End Class

    Public Class GanttView
        Inherits TimelineView
        Friend Sub New(control As SchedulerControl)
            MyBase.New(control)
        End Sub
    End Class

    Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As DayView
        Public ReadOnly Property WorkWeekView As WorkWeekView
        Public ReadOnly Property FullWeekView As FullWeekView
        Public ReadOnly Property WeekView As WeekView
        Public ReadOnly Property TimelineView As TimelineView
        Public ReadOnly Property GanttView As GanttView

        Friend Sub New(c As SchedulerControl)
            DayView = New DayView(c) : WorkWeekView = New WorkWeekView(c) : FullWeekView = New FullWeekView(c)
            WeekView = New WeekView(c) : TimelineView = New TimelineView(c) : GanttView = New GanttView(c)
        End Sub

        Friend Function Item(t As SchedulerViewType) As SchedulerViewBase
            Return New SchedulerViewBase() {DayView, WeekView, TimelineView, WorkWeekView, FullWeekView, GanttView}(t)
        End Function
    End Class

    Public Class SchedulerControl
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Private Const TimeW As Integer = 45
        Private _storage As SchedulerStorage
        Private _type As SchedulerViewType = SchedulerViewType.Day
        Friend StartDate As Date = Date.Today
        Friend ReadOnly Controllers As New List(Of UI.SchedulerBarController)
        Private ReadOnly Range As New Label With {.AutoSize = True, .Margin = New Padding(8, 8, 0, 0)}
        ' Layout of the last paint, for hit-testing.
        Private ReadOnly Boxes As New List(Of KeyValuePair(Of RectangleF, Appointment))
        Private colW, allDayTop, gridTop, hourH As Single, h0 As Integer

        Public ReadOnly Property Views As SchedulerViewRepository
        Public Property MenuManager As Object
        Public Event EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs)

        Public Sub New()
            Views = New SchedulerViewRepository(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30, .BackColor = SystemColors.Control}
            For Each t In {"<", "Hoy", ">"}
                Dim b As New Button With {.Text = t, .Width = 50}
                AddHandler b.Click, AddressOf Navigate
                bar.Controls.Add(b)
            Next
            bar.Controls.Add(Range)
            Controls.Add(bar)
            Changed()
        End Sub

        Public Property DataStorage As SchedulerStorage
            Get
                Return _storage
            End Get
            Set(value As SchedulerStorage)
                If _storage IsNot Nothing Then RemoveHandler _storage.DataChanged, AddressOf StorageChanged
                _storage = value
                If _storage IsNot Nothing Then AddHandler _storage.DataChanged, AddressOf StorageChanged
                Invalidate()
            End Set
        End Property

        ' First day of the visible range.
        Public Property Start As Date
            Get
                Return ActiveView.FirstDay
            End Get
            Set(value As Date)
                StartDate = value
                Changed()
            End Set
        End Property

        Public Property ActiveViewType As SchedulerViewType
            Get
                Return _type
            End Get
            Set(value As SchedulerViewType)
                _type = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property ActiveView As SchedulerViewBase
            Get
                Return Views.Item(_type)
            End Get
        End Property

        ' Raises EditAppointmentFormShowing; on OK writes the appointment back (a new row for a new one).
        Public Sub ShowEditAppointmentForm(apt As Appointment)
            Dim e As New AppointmentFormEventArgs(apt)
            RaiseEvent EditAppointmentFormShowing(Me, e)
            ' Handled is never read and the stub shows no form of its own: unless a handler sets
            ' DialogResult to OK, Reload runs, whereas DevExpress opens its built-in appointment
            ' form when Handled stays False.
            If e.DialogResult = DialogResult.OK Then DataStorage.Appointments.Save(apt) Else DataStorage.Appointments.Reload()
        End Sub

        Friend Sub UpdateItems()
            For Each c In Controllers
                c.UpdateItems()
            Next
        End Sub

        Private Sub StorageChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        Private Sub Changed()
            Dim v = ActiveView
            Range.Text = v.FirstDay.ToString("dd/MM/yyyy") & If(v.Days > 1, " - " & v.FirstDay.AddDays(v.Days - 1).ToString("dd/MM/yyyy"), "")
            UpdateItems()
            Invalidate()
        End Sub

        Private Sub Navigate(sender As Object, e As EventArgs)
            Dim v = ActiveView, [step] = If(v.Days = 1, 1, 7)
            Select Case CType(sender, Button).Text
                Case "<" : Start = v.FirstDay.AddDays(-[step])
                Case ">" : Start = v.FirstDay.AddDays([step])
                Case Else : Start = Date.Today
            End Select
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics, v = ActiveView, first = v.FirstDay, apts = v.GetAppointments()
            Dim es = New Globalization.CultureInfo("es-ES")
            ' Hours 7 to 19, widened to the timed appointments of the range.
            h0 = 7
            Dim h1 = 19, allDayRows = 1
            For Each a In apts
                If a.AllDay Then Continue For
                If a.Start.Date <> a.End.Date Then h0 = 0 : h1 = 24 : Exit For
                h0 = Math.Min(h0, a.Start.Hour) : h1 = Math.Max(h1, a.End.Hour + If(a.End.Minute > 0, 1, 0))
            Next
            For i = 0 To v.Days - 1
                allDayRows = Math.Max(allDayRows, AllDayOf(apts, first.AddDays(i)).Count)
            Next
            allDayTop = 30 + 20
            gridTop = allDayTop + allDayRows * 18 + 4
            hourH = Math.Max(1, (Height - gridTop) / Math.Max(1, h1 - h0))
            colW = CSng(Width - TimeW) / v.Days
            Boxes.Clear()
            g.FillRectangle(SystemBrushes.ControlLight, 0, 30, Width, gridTop - 30)
            For h = h0 To h1 - 1
                Dim y = gridTop + (h - h0) * hourH
                g.DrawLine(Pens.Gainsboro, TimeW, y, Width, y)
                g.DrawLine(Pens.WhiteSmoke, TimeW, y + hourH / 2, Width, y + hourH / 2)
                g.DrawString(h.ToString("00") & ":00", Font, Brushes.DimGray, 2, y + 1)
            Next
            For i = 0 To v.Days - 1
                Dim d = first.AddDays(i), x = TimeW + i * colW
                g.DrawLine(Pens.Silver, x, 30, x, Height)
                g.DrawString(d.ToString("ddd dd/MM", es), Font, If(d = Date.Today, Brushes.RoyalBlue, Brushes.Black), x + 4, 33)
                Dim k = 0
                For Each a In AllDayOf(apts, d)
                    Box(g, New RectangleF(x + 2, allDayTop + k * 18 + 1, colW - 4, 16), a, a.Subject)
                    k += 1
                Next
                ' Timed appointments of the day; overlapping ones share the column in lanes.
                Dim laneEnds As New List(Of Date), lane As New Dictionary(Of Appointment, Integer)
                Dim timed = apts.Where(Function(a) Not a.AllDay AndAlso a.Start < d.AddDays(1) AndAlso (a.End > d OrElse a.Start >= d)).ToList()
                For Each a In timed
                    Dim n = laneEnds.FindIndex(Function(t) t <= a.Start)
                    If n < 0 Then n = laneEnds.Count : laneEnds.Add(a.End) Else laneEnds(n) = a.End
                    lane(a) = n
                Next
                For Each a In timed
                    Dim w = colW / laneEnds.Count
                    Dim y1 = gridTop + CSng(((If(a.Start < d, d, a.Start)) - d.AddHours(h0)).TotalHours) * hourH
                    Dim y2 = gridTop + CSng(((If(a.End > d.AddDays(1), d.AddDays(1), a.End)) - d.AddHours(h0)).TotalHours) * hourH
                    Box(g, New RectangleF(x + lane(a) * w + 2, y1 + 1, w - 4, Math.Max(y2 - y1 - 2, 16)), a,
                        a.Start.ToString("HH:mm") & " " & a.Subject & If(a.Location <> "", " (" & a.Location & ")", ""))
                Next
            Next
        End Sub

        Private Shared Function AllDayOf(apts As AppointmentBaseCollection, d As Date) As List(Of Appointment)
            Return apts.Where(Function(a) a.AllDay AndAlso a.Start.Date <= d AndAlso d < If(a.End > a.Start.Date.AddDays(1), a.End, a.Start.Date.AddDays(1))).ToList()
        End Function

        Private Sub Box(g As Graphics, r As RectangleF, a As Appointment, text As String)
            g.FillRectangle(Brushes.LightSteelBlue, r)
            g.DrawRectangle(Pens.SteelBlue, r.X, r.Y, r.Width, r.Height)
            g.DrawString(text, Font, Brushes.Black, r)
            Boxes.Add(New KeyValuePair(Of RectangleF, Appointment)(r, a))
        End Sub

        ' Double-click on an appointment edits it; on an empty slot a new one starts at the slot.
        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If DataStorage Is Nothing Then Return
            For i = Boxes.Count - 1 To 0 Step -1
                If Boxes(i).Key.Contains(e.Location) Then ShowEditAppointmentForm(Boxes(i).Value) : Return
            Next
            Dim v = ActiveView, col = CInt(Math.Floor((e.X - TimeW) / colW))
            If e.X < TimeW OrElse col >= v.Days OrElse e.Y < allDayTop Then Return
            Dim d = v.FirstDay.AddDays(col), apt = DataStorage.CreateAppointment(AppointmentType.Normal)
            If e.Y < gridTop Then
                apt.AllDay = True : apt.Start = d : apt.End = d.AddDays(1)
            Else
                apt.Start = d.AddHours(h0).AddMinutes(30 * Math.Floor((e.Y - gridTop) / (hourH / 2))) : apt.End = apt.Start.AddMinutes(30)
            End If
            ShowEditAppointmentForm(apt)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
