Friend NotInheritable Class GridDockSetter
    Public Shared Sub Invoke(control As Control, dock As DockStyle)
        control.Dock = dock
    End Sub
End Class
