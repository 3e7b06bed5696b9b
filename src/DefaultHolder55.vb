Friend NotInheritable Class DefaultHolder55
    Public Shared Function ToText(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Invoke(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Run(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function ConvertValue(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Map(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function ToStr(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function AsString(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function AsText(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function [Call](value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Apply(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Convert(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Wrap(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function ToSafeString(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Resolve(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Prepare(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function GetValue(value As Object) As String
        Return CStr(value)
    End Function
    Public Shared Function Execute(value As Object) As String
        Return CStr(value)
    End Function
End Class
