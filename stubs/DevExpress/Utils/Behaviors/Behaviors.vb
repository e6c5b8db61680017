' Stand-in for DevExpress Utils.Behaviors (not available here): BehaviorManager attaches
' behaviours to controls.
Namespace Global.DevExpress.Utils.Behaviors
    Public MustInherit Class Behavior
        Friend MustOverride Sub Attach(target As Control)
    End Class

    Public Class BehaviorManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub SetBehaviors(target As Control, behaviors As Behavior())
            For Each b In behaviors : b.Attach(target) : Next
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
