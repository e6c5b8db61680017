' Stand-in for DevExpress XtraEditors.Behaviors (not available here): the source type naming a
' ButtonEdit as the target of OpenFileBehavior.
Namespace Global.DevExpress.XtraEditors.Behaviors
    Public Class OpenFileBehaviorSourceForButtonEdit
    End Class
End Namespace
