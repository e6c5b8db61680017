' Shows appointments and resources in a DevExpress scheduler. Load fills both tables from the
' database, and appointments that are added or changed are written back through the adapter. The
' scheduler's edit form is replaced by an AgendarCita dialog. One shared instance is reused until
' it is disposed.
Imports DevExpress.XtraScheduler

Public Class Citas
    Private Shared frmInstance As Citas = Nothing
    Public Sub New()
        InitializeComponent()


    End Sub
    Public Shared Function Instance() As Citas

        ' Closing a non-modal form disposes it, so a new instance is made instead of returning the
        ' unusable one.
        If frmInstance Is Nothing OrElse frmInstance.IsDisposed Then
            frmInstance = New Citas()
        End If

        frmInstance.BringToFront()
        Return frmInstance
    End Function

    Private Sub Citas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ResourcesTableAdapter.Fill(Me.GarrariaDataSet.Resources)
        Me.AppointmentsTableAdapter.Fill(Me.GarrariaDataSet.Appointments)
    End Sub

    ' The scheduler writes an appointment into the table only when AgendarCita returns OK.
    Private Sub SchedulerStorage1_AppointmentsChanged(sender As Object, e As PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsInserted, SchedulerStorage1.AppointmentsChanged
        Me.AppointmentsTableAdapter.Update(Me.GarrariaDataSet.Appointments)
    End Sub

    Private Sub SchedulerControl1_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing
        Dim scheduler As SchedulerControl = DirectCast(sender, SchedulerControl)
        Dim form As New AgendarCita(scheduler, e.Appointment, e.OpenRecurrenceForm)
        Try
            e.DialogResult = form.ShowDialog()
            ' Marking the event handled keeps the scheduler from also opening its built-in form.
            e.Handled = True
        Finally
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
            form.Dispose()
        End Try
    End Sub


End Class
