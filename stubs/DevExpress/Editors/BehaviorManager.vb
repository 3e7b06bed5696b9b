' Stands in for DevExpress: DevExpress.Utils.Behaviors.BehaviorManager.
Namespace DevExpress.Utils.Behaviors
    Public Class BehaviorManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
