Public Class Licencia
    ' Shows the licence rows only; nothing here writes.
    Private Sub Licencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LicenciaTableAdapter.Fill(Me.GarrariaDataSet.licencia)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.Close()
    End Sub
End Class
