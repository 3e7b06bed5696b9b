Friend NotInheritable Class BrambleHolder
    Public Shared Function GetValue(control As Control) As Integer
        Return control.Left
    End Function
    Public Shared Function Run(control As Control) As Integer
        Return control.Left
    End Function
    Public Shared Function Invoke(control As Control) As Integer
        Return control.Left
    End Function
End Class
