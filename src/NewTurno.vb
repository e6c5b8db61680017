' Records a new shift: on load it shows the logged-in user, today's date and the current site
' taken from other forms, and lists that site's equipment; the bar button saves these with the two
' chosen times.
Imports SOLDERIO.garrariaDataSetTableAdapters
Imports DevExpress.XtraBars

Public Class NewTurno
    Private Sub NewTurno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TurnoTableAdapter.Fill(Me.GarrariaDataSet.turno)
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)
        Label3.Text = Login.Label8.Text + " " + Login.Label9.Text
        Label6.Text = DateTime.Now.ToShortDateString
        Label4.Text = Principal.BarSede.Caption
        ' Must follow setting Label4, whose text is the site filter for the equipment list.
        Me.EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, Label4.Text)

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        Try
            ' Writes the shift (today, the two times, this technologist, equipment and site), then confirms.
            Me.TurnoTableAdapter.AgregarTurno(Label6.Text, TextEdit1.Time.ToShortTimeString, TimeEdit1.Time.ToShortTimeString, Label3.Text, ComboBox1.Text, Label4.Text)
            MsgBox("Turno agregado correctamente", MsgBoxStyle.Information, "Nuevo Turno")

        Catch ex As Exception
            ' Any failure shows the full exception text instead of the confirmation.
            MsgBox(ex.ToString)
        End Try

    End Sub
End Class
