Imports System.Data.SqlClient
Public Class NuevaNoti

    Private guardado As Boolean

#Region "Procedimientos"

    Private Sub Agregar()
        guardado = False
        Try
            ' The alert date is read back from Label11's text, so CDate must be able to parse it
            ' under the current culture; an empty label (no alert set) saves none. The
            ' ToShortDateString and CDate round trip drops the time part of both calendar dates.
            NotificacionTableAdapter.AgregarNoti(ComboBox1.Text, TextBox1.Text, CDate(CalendarControl1.DateTime.ToShortDateString), CDate(CalendarControl2.DateTime.ToShortDateString), If(Label11.Text = "", CType(Nothing, Date?), CDate(Label11.Text)), ComboBox5.Text, ComboBox4.Text, ComboBox2.Text, TextEdit1.Text, "")
            guardado = True

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub Limpiar()
        ComboBox1.Text = ""
        ' The company and site that the role fixes (the boxes are then disabled) stay as they are.
        If ComboBox4.Enabled Then ComboBox4.Text = ""
        If ComboBox5.Enabled Then ComboBox5.Text = ""
        ComboBox2.Text = ""
        TextBox1.Text = ""
        TextEdit1.Text = ""
        CalendarControl1.DateTime = Date.Now
        CalendarControl2.DateTime = Date.Now
        Label11.Text = ""
    End Sub

#End Region

#Region "Botones"
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Agregar()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Agregar shows its errors in a message box and does not rethrow, so the next step only
        ' runs when the insert succeeded.
        Agregar()
        If guardado Then Me.Close()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Agregar()
        If guardado Then Limpiar()
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Limpiar()
    End Sub
#End Region

#Region "Datos"
    Private Sub NuevaNoti_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TuboTableAdapter.Fill(GarrariaDataSet.tubo)


        EquipoTableAdapter.Fill(GarrariaDataSet.equipo)
        NotificacionTableAdapter.Fill(GarrariaDataSet.notificacion)
        SedeTableAdapter.Fill(GarrariaDataSet.sede)
        EmpresaTableAdapter.Fill(GarrariaDataSet.empresa)
        DocumentoTableAdapter.Fill(GarrariaDataSet.documento)

        ' Roles are matched by caption text. SUPER COORDINADOR fixes only the company, while
        ' COORDINADOR also fixes the site.
        If Principal.BarRol.Caption = "SUPER COORDINADOR" Then
            ComboBox5.Enabled = False
            ComboBox5.Text = Principal.BarEmpresa.Caption

        ElseIf Principal.BarRol.Caption = "COORDINADOR" Then
            ComboBox5.Enabled = False
            ComboBox5.Text = Principal.BarEmpresa.Caption
            ComboBox4.Enabled = False
        Else
            ComboBox5.Enabled = True
            ComboBox4.Enabled = True
        End If


        ' Label10 is bound to the current company's "nit", so sites are filtered by that value.
        ' This runs after the role block so a fixed company is the one used.
        SedeTableAdapter.LlenarSede(GarrariaDataSet.sede, Label10.Text)
        ' The reload moves the site box to its first row, so a COORDINADOR's site is set after it.
        If Principal.BarRol.Caption = "COORDINADOR" Then ComboBox4.Text = Principal.BarSede.Caption


    End Sub

#End Region

#Region "ComboBox"
    Private Sub ComboBox5_TextChanged(sender As Object, e As EventArgs) Handles ComboBox5.TextChanged
        SedeTableAdapter.LlenarSede(GarrariaDataSet.sede, Label10.Text)

    End Sub

    Private Sub ComboBox5_Leave(sender As Object, e As EventArgs) Handles ComboBox5.Leave
        SedeTableAdapter.LlenarSede(GarrariaDataSet.sede, Label10.Text)

    End Sub

    Private Sub ComboBox5_Click(sender As Object, e As EventArgs) Handles ComboBox5.Click
        SedeTableAdapter.LlenarSede(GarrariaDataSet.sede, Label10.Text)
    End Sub

    Private Sub ComboBox4_TextChanged(sender As Object, e As EventArgs) Handles ComboBox4.TextChanged
        ' Equipment is filtered by the site name as typed or selected, and tubes below by the
        ' equipment name.
        EquipoTableAdapter.LlenarEquipo(GarrariaDataSet.equipo, ComboBox4.Text)

    End Sub

    Private Sub ComboBox4_Leave(sender As Object, e As EventArgs) Handles ComboBox4.Leave
        EquipoTableAdapter.LlenarEquipo(GarrariaDataSet.equipo, ComboBox4.Text)

    End Sub

    Private Sub ComboBox4_Click(sender As Object, e As EventArgs) Handles ComboBox4.Click
        EquipoTableAdapter.LlenarEquipo(GarrariaDataSet.equipo, ComboBox4.Text)


    End Sub

    Private Sub ComboBox3_TextChanged(sender As Object, e As EventArgs) Handles ComboBox3.TextChanged
        TuboTableAdapter.LlenarTubo(GarrariaDataSet.tubo, ComboBox3.Text)

    End Sub
#End Region


    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' A cancelled InputBox returns an empty string, which replaces any earlier alert date.
        Label11.Text = InputBox("Digite la fecha para establecer un recordatorio" & vbCrLf & "Formato requerido: dd/mm/yyyy" & vbCrLf & "(ejemplo: 26/12/2020)", "Establecer Alerta")
    End Sub
End Class
