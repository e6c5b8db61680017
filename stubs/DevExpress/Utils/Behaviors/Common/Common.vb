' Stand-in for DevExpress Utils.Behaviors.Common (not available here): OpenFileBehavior makes a
' ButtonEdit's button open a file dialog and put the chosen path in the editor's Text.
Namespace Global.DevExpress.Utils.Behaviors.Common
    Public Enum FileIconSize
        Small
        Medium
        Large
    End Enum

    Public Enum CompletionMode
        None
        ValidFile
    End Enum

    Public Class OpenFileBehavior
        Inherits Behavior
        Public Shared Function Create(sourceType As Type, showIcon As Boolean, iconSize As FileIconSize,
                                      filter As Object, defaultPath As Object, mode As CompletionMode, properties As Object) As Behavior
            Return New OpenFileBehavior()
        End Function
        Friend Overrides Sub Attach(target As Control)
            Dim edit = TryCast(target, DevExpress.XtraEditors.ButtonEdit)
            If edit Is Nothing Then Return
            AddHandler edit.ButtonClick, Sub()
                                             Using d As New OpenFileDialog()
                                                 If d.ShowDialog(edit.FindForm()) = DialogResult.OK Then edit.Text = d.FileName
                                             End Using
                                         End Sub
        End Sub
    End Class
End Namespace
