Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder002
    Friend Shared Function CreateButton(manager As BarManager, caption As String) As BarButtonItem
        Return New BarButtonItem(manager, caption)
    End Function
End Class
