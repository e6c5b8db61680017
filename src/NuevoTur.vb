' Lets the user schedule or edit a shift (turno) for a person chosen from a grid, on a date,
' between two times, on a piece of equipment. Load fills the bound data tables, and grid clicks
' copy the focused row's name and surname into labels and then reload company, shift and site data
' for that person and date. Edits to the date, times and equipment rebuild a readable summary
' through Resumen. The save button passes the labels' values to the shift adapter, inserting or
' updating depending on Label14.
Imports DevExpress.Scheduler
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI

Public Class NuevoTur

    ''' <summary>
    ''' Fills the bound tables before calling Resumen, so the summary starts from the controls'
    ''' initial values.
    ''' </summary>
    Private Sub NuevoTur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.EmpresaTableAdapter.Fill(Me.GarrariaDataSet2.empresa)
        Me.SedeTableAdapter.Fill(Me.GarrariaDataSet1.sede)
        Me.TurnoTableAdapter.Fill(Me.GarrariaDataSet.turno)
        Me.AppointmentsTableAdapter.Fill(Me.GarrariaDataSet.Appointments)
        Me.UsuarioTableAdapter.Fill(Me.GarrariaDataSet.usuario)
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)
        Resumen()
    End Sub
    ''' <summary>
    ''' Rebuilds the summary sentence from the person labels, the picker's short date, both times
    ''' and the equipment text; the date, time and equipment handlers call it so the sentence stays
    ''' current.
    ''' </summary>
    Private Sub Resumen()
        Label3.Text = "Programación para " + Label4.Text + " " + Label7.Text +
            " el día " + DateTimePicker1.Value.ToShortDateString + " desde las " +
            TextEdit1.Time.ToShortTimeString + " hasta las " + TimeEdit1.Time.ToShortTimeString + " en el equipo " + ComboBox1.Text
    End Sub

    Private Sub GridView1_Click(sender As Object, e As EventArgs) Handles GridView1.Click
        Dim Fecha As String = DateTimePicker1.Value.ToShortDateString
        Try
            ' A missing cell makes ToString throw; the empty catch then keeps the previous names
            ' and skips Resumen, yet the queries below still run with the old labels.
            Label4.Text = GridView1.Columns.View.GetFocusedRowCellValue("nombre").ToString
            Label7.Text = GridView1.Columns.View.GetFocusedRowCellValue("apellido").ToString
            Resumen()
        Catch ex As Exception

        End Try
        EmpresaTableAdapter.ConsultarNIT(Me.GarrariaDataSet2.empresa, Label12.Text)
        ' The shift query uses the culture-formatted short date string and the name and surname
        ' joined by one space, the same form the save button sends.
        Me.TurnoTableAdapter.ConsultarTurno(Me.GarrariaDataSet.turno, Fecha, Label4.Text + " " + Label7.Text)
        SedeTableAdapter.LlenarSede(GarrariaDataSet1.sede, Label13.Text)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Resumen()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.Close()
    End Sub

    Private Sub TextEdit1_TextChanged(sender As Object, e As EventArgs) Handles TextEdit1.TextChanged
        Resumen()
        ' Label8 is the start time the save button writes, so it is refreshed whenever this editor
        ' changes.
        Label8.Text = TextEdit1.Time.ToShortTimeString
    End Sub

    Private Sub TimeEdit1_TextChanged(sender As Object, e As EventArgs) Handles TimeEdit1.TextChanged
        Resumen()
        ' Label9 is the end time the save button writes, so it is refreshed on every change here.
        Label9.Text = TimeEdit1.Time.ToShortTimeString
    End Sub

    Private Sub TextEdit1_Click(sender As Object, e As EventArgs) Handles TextEdit1.Click
        Resumen()
        Label8.Text = TextEdit1.Time.ToShortTimeString
    End Sub

    Private Sub TimeEdit1_Click(sender As Object, e As EventArgs) Handles TimeEdit1.Click
        Label9.Text = TimeEdit1.Time.ToShortTimeString
        Resumen()
    End Sub
    Private Sub ComboBox1_Click(sender As Object, e As EventArgs) Handles ComboBox1.Click
        Resumen()
    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        Resumen()
    End Sub

    ''' <summary>
    ''' Repeats the Click handler, so selecting by row click gets the same label updates and
    ''' queries.
    ''' </summary>
    Private Sub GridView1_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView1.RowClick
        Dim Fecha As String = DateTimePicker1.Value.ToShortDateString
        Try
            Label4.Text = GridView1.Columns.View.GetFocusedRowCellValue("nombre").ToString
            Label7.Text = GridView1.Columns.View.GetFocusedRowCellValue("apellido").ToString
            Resumen()
        Catch ex As Exception

        End Try
        EmpresaTableAdapter.ConsultarNIT(Me.GarrariaDataSet2.empresa, Label12.Text)
        Me.TurnoTableAdapter.ConsultarTurno(Me.GarrariaDataSet.turno, Fecha, Label4.Text + " " + Label7.Text)
        SedeTableAdapter.LlenarSede(GarrariaDataSet1.sede, Label13.Text)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            ' An empty Label14 inserts a new shift; any text there routes to ActualizarTurno
            ' instead, which receives that text as its last argument.
            If Label14.Text = "" Then
                TurnoTableAdapter.AgregarTurno(DateTimePicker1.Value.ToShortDateString, Label8.Text, Label9.Text,
                                               Label4.Text + " " + Label7.Text, ComboBox1.Text, Label10.Text)
                MsgBox("Turno agregado correctamente", vbInformation, "Nuevo Turno")
            Else
                TurnoTableAdapter.ActualizarTurno(DateTimePicker1.Value.ToShortDateString, Label8.Text, Label9.Text, Label4.Text + " " + Label7.Text, ComboBox1.Text, Label10.Text, Label14.Text)
                MsgBox("Turno editado correctamente", vbInformation, "Nuevo Turno")
            End If
        Catch ex As Exception
            ' Failures are reported with the full exception text, and nothing is retried.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Refilters the equipment table by the second combo box's text; the Leave and Click handlers
    ''' repeat this, so the list follows the typed or chosen value.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(sender As Object, e As EventArgs) Handles ComboBox2.TextChanged
        EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, ComboBox2.Text)
    End Sub

    Private Sub ComboBox2_Leave(sender As Object, e As EventArgs) Handles ComboBox2.Leave
        EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, ComboBox2.Text)
    End Sub

    Private Sub ComboBox2_Click(sender As Object, e As EventArgs) Handles ComboBox2.Click
        EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, ComboBox2.Text)
    End Sub
End Class
