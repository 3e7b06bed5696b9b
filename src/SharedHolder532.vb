Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedHolder532
    Friend Shared Function Create() As DockPanel
        Return New DockPanel()
    End Function
End Class
