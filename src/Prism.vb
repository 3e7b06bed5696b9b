Friend NotInheritable Class Prism
    Public Shared Sub Invoke(control As Control, dock As DockStyle)
        control.Dock = dock
    End Sub
    Public Shared Sub Apply(control As Control, dock As DockStyle)
        control.Dock = dock
    End Sub
End Class
