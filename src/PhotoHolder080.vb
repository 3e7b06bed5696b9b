Friend NotInheritable Class PhotoHolder080
    Public Shared Function ToText(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Apply(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Invoke(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Execute(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Format(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Read(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function AsText(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Run(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Transform(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function GetText(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function GetValue(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function InvokeInstance(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Resolve(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Extract(value As Object) As String
        Return CStr(value)
    End Function
End Class
