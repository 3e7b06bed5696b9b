' Stands in for DevExpress.XtraBars.Ribbon.RadialMenu (DevExpress): shown as a plain context menu.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RadialMenu
        Inherits PopupMenu

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property Image As System.Drawing.Image
        Public Property BackColor As System.Drawing.Color

        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub
    End Class
End Namespace
