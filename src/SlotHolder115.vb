Imports DevExpress.XtraBars

Friend NotInheritable Class SlotHolder115
    Friend Shared Function Create(container As System.ComponentModel.IContainer) As BarManager
        Return New BarManager(container)
    End Function
End Class
