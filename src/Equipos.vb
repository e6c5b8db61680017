Public Class Equipos
    ' NuevoEquipo refreshes the default instance (Equipos.GridView1), so that is the one handed out.
    Public Shared Function Instance() As Equipos
        My.Forms.Equipos.BringToFront()
        Return My.Forms.Equipos
    End Function

    Public Sub New()
        InitializeComponent()
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        NuevoEquipo.Text = "Nuevo Equipo"
        NuevoEquipo.BarButtonItem3.Enabled = True
        NuevoEquipo.BarButtonItem4.Enabled = True
        NuevoEquipo.Show()
    End Sub

    ' Carries the focused row into NuevoEquipo; "Guardar y Agregar" always inserts, so it is off while editing.
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim v = Function(campo As String) Convert.ToString(GridView1.GetFocusedRowCellValue(campo))
        NuevoEquipo.Text = "Editar Equipo"
        NuevoEquipo.BarButtonItem3.Enabled = False
        NuevoEquipo.BarButtonItem4.Enabled = False
        ' Load refills the company and site lists, and the company chooses the sites: so Show, company, its sites, then the rest.
        NuevoEquipo.Show()
        NuevoEquipo.ComboBox4.Text = v("empresa")
        NuevoEquipo.SedeTableAdapter.LlenarSede(NuevoEquipo.GarrariaDataSet.sede, NuevoEquipo.Label9.Text)
        NuevoEquipo.ComboBox3.Text = v("sede")
        NuevoEquipo.Label10.Text = v("Id")
        NuevoEquipo.TextBox1.Text = v("serial")
        NuevoEquipo.TextBox2.Text = v("modelo")
        NuevoEquipo.TextBox3.Text = v("ubicacion")
        NuevoEquipo.TextBox4.Text = v("tipo_equipo")
        NuevoEquipo.TextBox5.Text = v("marca")
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.Close()
    End Sub
End Class
