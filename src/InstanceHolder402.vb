Friend NotInheritable Class InstanceHolder402
    Public Shared Function Invoke(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function ToInteger(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function ToInt32(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function Parse(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function Run(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function Apply(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function Map(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function Convert(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function ToInt(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function Execute(value As Object) As Integer
        Return CInt(value)
    End Function
End Class
