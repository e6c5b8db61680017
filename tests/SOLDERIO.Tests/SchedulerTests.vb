' The scheduler stand-in's write-back, and Citas' appointments kept in the database.
Public Class SchedulerTests

    ''' <summary>
    ''' Builds a scheduler whose appointments are bound to table through three mapped columns. The
    ''' handler stands in for the edit dialog. It appends "!" and then answers OK, or Cancel when
    ''' the new subject starts with "x".
    ''' </summary>
    Private Shared Function NewScheduler(table As DataTable) As DevExpress.XtraScheduler.SchedulerControl
        Dim storage As New DevExpress.XtraScheduler.SchedulerStorage()
        storage.Appointments.DataSource = New BindingSource With {.DataSource = table}
        storage.Appointments.Mappings.Subject = "Subject"
        storage.Appointments.Mappings.Start = "StartDate"
        storage.Appointments.Mappings.End = "EndDate"
        ' The view starts on a fixed day, so the expected end time can be written out.
        Dim sc As New DevExpress.XtraScheduler.SchedulerControl With {.DataStorage = storage, .Start = New Date(2021, 4, 14)}
        AddHandler sc.EditAppointmentFormShowing, Sub(s, e)
                                                     e.Appointment.Subject &= "!"
                                                     ' The "!" is added before the check, so "xRevisión"
                                                     ' becomes "xRevisión!" and is cancelled. The test
                                                     ' expects the cancel to leave the row as it was,
                                                     ' without the "!".
                                                     e.DialogResult = If(e.Appointment.Subject.StartsWith("x"), DialogResult.Cancel, DialogResult.OK)
                                                     ' Handled set to True stops the scheduler from
                                                     ' showing its own form.
                                                     e.Handled = True
                                                 End Sub
        Return sc
    End Function

    <Fact>
    Public Sub NewAppointmentBecomesARow()
        Dim t As New DataTable
        t.Columns.Add("Subject") : t.Columns.Add("StartDate", GetType(Date)) : t.Columns.Add("EndDate", GetType(Date))
        Dim sc = NewScheduler(t)
        Dim apt = sc.DataStorage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
        ' Start plus 9 h, ending one hour later, gives the 10:00 EndDate checked below.
        apt.Subject = "Control" : apt.Start = sc.Start.AddHours(9) : apt.End = apt.Start.AddHours(1)
        sc.ShowEditAppointmentForm(apt)
        ' Answering OK adds the new appointment to the bound table as a row.
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Control!", t.Rows(0)("Subject"))
        Assert.Equal(New Date(2021, 4, 14, 10, 0, 0), t.Rows(0)("EndDate"))
        Assert.Equal("Control!", sc.ActiveView.GetAppointments().Single().Subject)
    End Sub

    <Fact>
    Public Sub EditedAppointmentGoesBackIntoItsRow()
        Dim t As New DataTable
        t.Columns.Add("Subject") : t.Columns.Add("StartDate", GetType(Date)) : t.Columns.Add("EndDate", GetType(Date))
        t.Rows.Add("Control", New Date(2021, 4, 14, 9, 0, 0), New Date(2021, 4, 14, 10, 0, 0))
        t.Rows.Add("xRevisión", New Date(2021, 4, 15, 9, 0, 0), New Date(2021, 4, 15, 10, 0, 0))
        Dim sc = NewScheduler(t)
        sc.ShowEditAppointmentForm(sc.DataStorage.Appointments.Items(0))
        sc.ShowEditAppointmentForm(sc.DataStorage.Appointments.Items(1))
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("Control!", t.Rows(0)("Subject"))
        Assert.Equal("xRevisión", t.Rows(1)("Subject"))
        ' The storage items show the same subjects as the rows: one edited, one left unchanged.
        Assert.Equal({"Control!", "xRevisión"}, sc.DataStorage.Appointments.Items.Select(Function(a) a.Subject))
    End Sub

    ' Answers the next AgendarCita dialog: sets the subject and presses Aceptar.
    Private Shared Sub Answer(subject As String)
        ' Start Answer before the call that opens the dialog, because the ticks do the answering.
        ' Each tick checks for a visible AgendarCita, and the timer stops at the first one, so
        ' each Answer handles one dialog.
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim dlg = Application.OpenForms.OfType(Of SOLDERIO.AgendarCita)().FirstOrDefault()
                                If dlg Is Nothing OrElse Not dlg.Visible Then Return
                                tm.Stop()
                                dlg.Controls("TextBox1").Text = subject
                                CType(dlg.Controls("Button1"), Button).PerformClick()
                            End Sub
        tm.Start()
    End Sub

    Private Shared Function OpenCitas(ByRef sc As DevExpress.XtraScheduler.SchedulerControl) As SOLDERIO.Citas
        Dim f As New SOLDERIO.Citas()
        f.Show()
        ' The scheduler is returned through ByRef so the test can drive it along with the form.
        sc = CType(f.Controls("SchedulerControl1"), DevExpress.XtraScheduler.SchedulerControl)
        Return f
    End Function

    <Fact>
    Public Sub CitasKeepsAnAppointmentCreatedAndEdited()
        ' A new database, so the single appointment after reopening must be the one created here.
        FreshDatabase()
        Dim sc As DevExpress.XtraScheduler.SchedulerControl = Nothing
        Dim f = OpenCitas(sc)
        Dim apt = sc.DataStorage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
        apt.Start = sc.Start.AddHours(10) : apt.End = apt.Start.AddMinutes(30)
        Answer("Mamografía")
        sc.ShowEditAppointmentForm(apt)
        Answer("Mamografía de control")
        sc.ShowEditAppointmentForm(sc.ActiveView.GetAppointments().Single())
        f.Close()
        ' A new Citas form can only show the appointment if it was stored in the database, not
        ' just kept in the closed form's memory.
        f = OpenCitas(sc)
        Dim kept = sc.ActiveView.GetAppointments().Single()
        Assert.Equal("Mamografía de control", kept.Subject)
        ' Editing the subject kept the start time at 10 h into the view's start day.
        Assert.Equal(sc.Start.AddHours(10), kept.Start)
        f.Close()
    End Sub

End Class
