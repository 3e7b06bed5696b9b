Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder057
    Friend Shared Function Apply(manager As BarManager) As BarItems
        Return manager.Items
    End Function
    Friend Shared Function GetValue(manager As BarManager) As BarItems
        Return manager.Items
    End Function
End Class
