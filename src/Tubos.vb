''' <summary>
''' Shows tube records in a grid and keeps a single form instance: Instance creates a new form only
''' when none exists or the last one was disposed. The tubo table is filled from the table adapter
''' when the form is built, after a delete and on refresh. The new and edit buttons both open
''' NuevoTubo. Editing changes its title, turns off two of its buttons and copies Label1 to Label5
''' into its fields. Deleting asks for confirmation, then removes the record whose id is in Label1.
''' </summary>
Public Class Tubos
    Private Shared frmInstance As Tubos = Nothing
    Public Shared Function Instance() As Tubos
        If frmInstance Is Nothing OrElse frmInstance.IsDisposed Then
            frmInstance = New Tubos()
        End If
        ' This runs on every call, so reusing the form also brings it to the front.
        frmInstance.BringToFront()
        Return frmInstance
    End Function

    Public Sub New()
        InitializeComponent()
        Me.TuboTableAdapter1.Fill(Me.GarrariaDataSet1.tubo)
    End Sub
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        NuevoTubo.Text = "Nuevo Tubo"
        NuevoTubo.BarButtonItem3.Enabled = True
        NuevoTubo.BarButtonItem4.Enabled = True
        NuevoTubo.Show()

    End Sub


    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        NuevoTubo.Text = "Editar Tubo"
        NuevoTubo.BarButtonItem3.Enabled = False
        NuevoTubo.BarButtonItem4.Enabled = False

        ' Load refills the brand and unit lists, so the fields are carried after it.
        NuevoTubo.Show()

        ' Label17 receives the record id that the delete button also uses.
        NuevoTubo.Label17.Text = Label1.Text
        NuevoTubo.TextBox1.Text = Label2.Text
        NuevoTubo.ComboBox1.Text = Label3.Text
        NuevoTubo.TextBox2.Text = Label4.Text
        NuevoTubo.ComboBox2.Text = Label5.Text

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.Close()

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        If MsgBox("¿Está seguro que desea eliminar este registro?", MsgBoxStyle.Question + vbYesNo, "Borrar Tubo") = MsgBoxResult.Yes Then
            Try
                ' If Label1 is empty or not numeric, CInt throws and the Catch shows the full
                ' exception text.
                Me.TuboTableAdapter1.BorrarTubo(CInt(Label1.Text))
                ' Refilling reloads the table from the database, so the deleted row drops out of
                ' the grid.
                Me.TuboTableAdapter1.Fill(Me.GarrariaDataSet1.tubo)
                Me.GridView1.RefreshData()
            Catch ex As Exception
                MsgBox(ex.ToString(), MsgBoxStyle.Critical, "Error")
            End Try
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Me.TuboTableAdapter1.Fill(Me.GarrariaDataSet1.tubo)
        Me.GridView1.RefreshData()
    End Sub
End Class
