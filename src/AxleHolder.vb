Friend NotInheritable Class AxleHolder
    Public Shared Function Invoke(control As Control) As Boolean
        Return control.Enabled
    End Function
    Public Shared Function Run(control As Control) As Boolean
        Return control.Enabled
    End Function
    Public Shared Function Apply(control As Control) As Boolean
        Return control.Enabled
    End Function
    Public Shared Function Execute(control As Control) As Boolean
        Return control.Enabled
    End Function
End Class
