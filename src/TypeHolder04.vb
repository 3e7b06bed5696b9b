Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class TypeHolder04
    Friend Shared Sub Invoke(options As DockPanelOptions, value As Boolean)
        options.FloatOnDblClick = value
    End Sub
End Class
