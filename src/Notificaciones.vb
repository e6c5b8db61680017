''' <summary>
''' Shows the notification table in a grid, reusing one window through Instance() so repeated calls
''' don't open duplicates. Load fills the dataset and, for coordinator roles, limits the grid to
''' rows of the user's company. Toolbar buttons open the focused notification's path, close the
''' window, open the new-notification form, or reload the data.
''' </summary>
Public Class Notificaciones

    Private Shared frmInstance As Notificaciones = Nothing

    Public Shared Function Instance() As Notificaciones
        ' A closed form is disposed, so a new one is built instead of returning the dead instance.
        If frmInstance Is Nothing OrElse frmInstance.IsDisposed Then
            frmInstance = New Notificaciones()
        End If
        frmInstance.BringToFront()
        Return frmInstance
    End Function

    Private Sub Notificaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.NotificacionTableAdapter.Fill(Me.GarrariaDataSet.notificacion)



        'filtrar datos para que solo los administradores de la empresa puedan ver los documentos.

        If Principal.BarRol.Caption = "SUPER COORDINADOR" Or Principal.BarRol.Caption = "COORDINADOR" Then
            ' Quotes are doubled so a company like O'Neil becomes 'O''Neil' and stays a valid
            ' filter literal.
            GridView1.ActiveFilterString = "[EMPRESA] = '" & Principal.BarEmpresa.Caption.Replace("'", "''") & "'"

        End If

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' Label2 is bound to the focused notification's "ruta".
        If Label2.Text <> "" Then System.Diagnostics.Process.Start(Label2.Text)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Me.Close()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        NuevaNoti.Show()

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Refilling replaces the table's rows, and RefreshData then redraws the grid from them.
        Me.NotificacionTableAdapter.Fill(Me.GarrariaDataSet.notificacion)
        GridView1.RefreshData()
    End Sub
End Class
