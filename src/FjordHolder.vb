Friend NotInheritable Class FjordHolder
    Public Shared Function Run(control As Control) As Boolean
        Return control.Focus()
    End Function
    Public Shared Function Apply(control As Control) As Boolean
        Return control.Focus()
    End Function
    Public Shared Function Invoke(control As Control) As Boolean
        Return control.Focus()
    End Function
End Class
