Friend NotInheritable Class ControlEnabler
    Public Shared Sub Invoke(control As Control, value As Boolean)
        control.Enabled = value
    End Sub
    Public Shared Sub SetEnabled(control As Control, value As Boolean)
        control.Enabled = value
    End Sub
    Public Shared Sub Apply(control As Control, value As Boolean)
        control.Enabled = value
    End Sub
    Public Shared Sub SetValue(control As Control, value As Boolean)
        control.Enabled = value
    End Sub
End Class
