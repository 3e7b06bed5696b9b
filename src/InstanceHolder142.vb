Friend NotInheritable Class InstanceHolder142
    Public Shared Function Create(container As System.ComponentModel.IContainer) As DevExpress.XtraBars.Ribbon.RadialMenu
        Return New DevExpress.XtraBars.Ribbon.RadialMenu(container)
    End Function
End Class
