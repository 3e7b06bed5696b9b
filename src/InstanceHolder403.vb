Friend NotInheritable Class InstanceHolder403
    Public Shared Function DescribeError(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function Apply(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function Execute(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function InvokeOn(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function GetMessage(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function Invoke(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function [Call](ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function Describe(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function Message(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function GetValue(ex As Exception) As String
        Return ex.Message
    End Function
    Public Shared Function GetText(ex As Exception) As String
        Return ex.Message
    End Function
End Class
