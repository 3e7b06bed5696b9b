Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder057
    Friend Shared Function Apply(manager As BarManager) As BarItems
        Return manager.Items
    End Function
    Friend Shared Function GetValue(target As Control) As Control.ControlCollection
        Return target.Controls
    End Function
End Class
