Friend NotInheritable Class Atoll
    Public Shared Function ToText(value As Date) As String
        Return CStr(value)
    End Function
    Public Shared Function Invoke(value As Date) As String
        Return CStr(value)
    End Function
    Public Shared Function Convert(value As Date) As String
        Return CStr(value)
    End Function
    Public Shared Function Run(value As Date) As String
        Return CStr(value)
    End Function
End Class
