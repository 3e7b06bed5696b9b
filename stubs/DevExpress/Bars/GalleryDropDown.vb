' Stands in for DevExpress.XtraBars.Ribbon.GalleryDropDown (DevExpress): a drop-down menu of a ribbon item.
Namespace DevExpress.XtraBars.Ribbon
    Public Class GalleryDropDown
        Inherits PopupMenu

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
