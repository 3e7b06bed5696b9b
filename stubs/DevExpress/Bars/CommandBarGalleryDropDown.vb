' Stands in for DevExpress.XtraBars.Commands.CommandBarGalleryDropDown (DevExpress).
Namespace DevExpress.XtraBars.Commands
    Public Class CommandBarGalleryDropDown
        Inherits DevExpress.XtraBars.Ribbon.GalleryDropDown

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
