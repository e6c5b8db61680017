' Two ribbon buttons record the procedure's outcome by setting the shared estado and motivo fields
' and then calling GuardarProcedimiento. Only a successful save enables SimpleButton1 and disables
' both ribbon buttons, so neither outcome can be saved again from these buttons.
Imports DevExpress.XtraBars

Partial Public Class NuevoProc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.estado = "REALIZADO"
        ' Clearing motivo keeps a REALIZADO save from carrying a reason typed during an earlier
        ' REPETIDO attempt that failed.
        Me.motivo = Nothing
        ' A failed save leaves every button as it was, so the user can retry.
        If Not GuardarProcedimiento() Then Exit Sub
        MsgBox("Procedimiento guardado correctamente", vbInformation, "Guardar Procedimiento")
        SimpleButton1.Enabled = True
        BarButtonItem1.Enabled = False
        BarButtonItem2.Enabled = False
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.estado = "REPETIDO"
        ' A cancelled InputBox returns an empty string, and then nothing is saved.
        Me.motivo = InputBox("Ingrese el motivo por el cual se repetirá el procedimiento", "Repetir Procedimiento")
        ' Exiting here leaves estado as REPETIDO, but BarButtonItem1 sets its own value before it
        ' saves.
        If String.IsNullOrEmpty(Me.motivo) Then Exit Sub
        If Not GuardarProcedimiento() Then Exit Sub
        MsgBox("Repetición de procedimiento guardada correctamente", vbInformation, "Repetir Procedimiento")
        SimpleButton1.Enabled = True
        BarButtonItem1.Enabled = False
        BarButtonItem2.Enabled = False
    End Sub
End Class
