' Stands in for DevExpress: DevExpress.Utils.SvgImageCollection.
Namespace DevExpress.Utils
    Public Class SvgImageCollection
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ImageSize As Size = New Size(16, 16)
    End Class
End Namespace
