Friend NotInheritable Class SharedHolder63
    Friend Shared Function Apply(container As Control) As Control.ControlCollection
        Return container.Controls
    End Function
    Friend Shared Function Invoke(container As Control) As Control.ControlCollection
        Return container.Controls
    End Function
End Class
