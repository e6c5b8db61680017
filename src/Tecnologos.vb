''' <summary>
''' Keeps a single live copy of the technologist window: Instance hands out that copy, and its
''' toolbar buttons either close it or open NuevoTec or NuevoTur.
''' </summary>
Public Class Tecnologos
    'Begin implement instance
    Private Shared frmInstance As Tecnologos = Nothing

    Public Shared Function Instance() As Tecnologos

        ' A closed form counts as disposed, so a new one is built rather than returning the dead
        ' instance.
        If frmInstance Is Nothing OrElse frmInstance.IsDisposed Then
            frmInstance = New Tecnologos()
        End If
        frmInstance.BringToFront()
        Return frmInstance
    End Function
    'End implement instance
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Me.Close()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        NuevoTec.Text = "Nuevo Tecnólogo"
        NuevoTec.Show()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Opens the same NuevoTec as the add button; only the caption changes, to mark editing.
        NuevoTec.Text = "Editar Tecnólogo"
        NuevoTec.Show()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        NuevoTur.Show()
    End Sub
End Class
