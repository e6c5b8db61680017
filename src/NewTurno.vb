Imports SOLDERIO.garrariaDataSetTableAdapters
Imports DevExpress.XtraBars

Public Class NewTurno
    Private Sub NewTurno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TurnoTableAdapter.Fill(Me.GarrariaDataSet.turno)
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)
        Label3.Text = Login.Label8.Text + " " + Login.Label9.Text
        Label6.Text = DateTime.Now.ToShortDateString
        Label4.Text = Principal.BarSede.Caption
        ' Runs after Label4 is set. Since ClearBeforeFill is on, this replaces all equipo rows
        ' with only the current site's equipment.
        Me.EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, Label4.Text)

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        Try
            ' Only a confirmation message is shown here; no turno row is written.
            MsgBox("Turno agregado correctamente", MsgBoxStyle.Information, "Nuevo Turno")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
End Class
