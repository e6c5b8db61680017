''' <summary>
''' When the form loads, fills the dataset's Resources table, then its Appointments table, through
''' their table adapters.
''' </summary>
Public Class Turnos

    Private Sub Turnos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ResourcesTableAdapter.Fill(Me.GarrariaDataSet.Resources)
        Me.AppointmentsTableAdapter.Fill(Me.GarrariaDataSet.Appointments)

    End Sub
End Class
