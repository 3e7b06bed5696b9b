Friend NotInheritable Class InstanceHolder142
    Public Shared Function Create(container As System.ComponentModel.IContainer) As DevExpress.XtraBars.PopupMenu
        Return New DevExpress.XtraBars.PopupMenu(container)
    End Function
End Class
