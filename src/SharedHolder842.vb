Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedHolder842
    Friend Shared Function Create() As ControlContainer
        Return New ControlContainer()
    End Function
End Class
