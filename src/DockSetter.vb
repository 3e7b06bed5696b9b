Friend NotInheritable Class DockSetter
    Public Shared Sub Apply(control As Control, dock As DockStyle)
        control.Dock = dock
    End Sub
End Class
