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
        Public Property ImageSize As Size = New Size(16, 16)
        Public Sub AddImage(image As Image)
            Images.Add(image)
        End Sub
    End Class
End Namespace
