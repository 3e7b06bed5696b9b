Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class ToolTipHost
    Friend Shared Sub Invoke(panel As DockPanel, id As Guid)
        panel.ID = id
    End Sub
End Class
