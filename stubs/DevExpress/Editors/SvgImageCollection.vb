' Stands in for DevExpress: DevExpress.Utils.SvgImageCollection.
Namespace DevExpress.Utils
    Public Class SvgImageCollection
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
