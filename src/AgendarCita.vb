''' <summary>
''' Edits one scheduler appointment in a dialog. The constructor copies the appointment's fields and
''' the storage's resources into the controls. Button1 writes the controls back into the same
''' appointment object and sets DialogResult to OK.
''' </summary>
Public Class AgendarCita
    Private apt As DevExpress.XtraScheduler.Appointment

    Public Sub New(control As DevExpress.XtraScheduler.SchedulerControl, apt As DevExpress.XtraScheduler.Appointment, openRecurrenceForm As Boolean)
        InitializeComponent()
        Me.apt = apt
        TextBox1.Text = apt.Subject
        TextBox2.Text = apt.Location
        TextBox3.Text = apt.Description
        DateTimePicker1.Value = apt.Start
        DateTimePicker2.Value = apt.End
        CheckBox1.Checked = apt.AllDay
        For Each r In control.DataStorage.Resources.Items
            ComboBox1.Items.Add(r)
            ' Both ids are Object, so they are compared as strings. An appointment whose resource
            ' matches none leaves the list unselected.
            If CStr(r.Id) = CStr(apt.ResourceId) Then ComboBox1.SelectedItem = r
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        apt.Subject = TextBox1.Text
        apt.Location = TextBox2.Text
        apt.Description = TextBox3.Text
        apt.Start = DateTimePicker1.Value
        apt.End = DateTimePicker2.Value
        apt.AllDay = CheckBox1.Checked
        ' With no resource chosen, the appointment keeps its previous ResourceId.
        If ComboBox1.SelectedItem IsNot Nothing Then apt.ResourceId = CType(ComboBox1.SelectedItem, DevExpress.XtraScheduler.Resource).Id
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
