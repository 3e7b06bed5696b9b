Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SlotHolder035
    Friend Shared Sub Invoke(options As DockPanelOptions, value As Boolean)
        options.ShowAutoHideButton = value
    End Sub
End Class
