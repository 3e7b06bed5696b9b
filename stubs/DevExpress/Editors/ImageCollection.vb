' Stands in for DevExpress: DevExpress.Utils.ImageCollection.
Namespace DevExpress.Utils
    Public Class ImageCollection
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Images As New List(Of Image)()
    End Class
End Namespace
