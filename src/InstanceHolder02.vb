Friend NotInheritable Class InstanceHolder02
    Public Shared Function NumberToText(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function ToText(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function Invoke(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function Format(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function FromInteger(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function Map(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function [Call](value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function Run(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function Apply(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function FromCode(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function Execute(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function AsText(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function ToValue(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function FromValue(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function GetText(value As Integer) As String
        Return CStr(value)
    End Function
    Public Shared Function Convert(value As Integer) As String
        Return CStr(value)
    End Function
End Class
