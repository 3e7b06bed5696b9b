' Stands in for DevExpress: DevExpress.Utils.ToolTipController.
Namespace DevExpress.Utils
    Public Class ToolTipController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class
End Namespace
