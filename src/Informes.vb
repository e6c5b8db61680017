''' <summary>
''' Fills the procedure table when the form loads so the grid shows its rows. One button opens the
''' grid's ribbon print preview and the other closes the form.
''' </summary>
Public Class Informes
    Private Sub Informes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ProcedimientoTableAdapter.Fill(Me.GarrariaDataSet.procedimiento)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.GridControl1.ShowRibbonPrintPreview()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.Close()
    End Sub
End Class
