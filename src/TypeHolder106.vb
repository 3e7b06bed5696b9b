Friend NotInheritable Class TypeHolder106
    Friend Shared Function Apply(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function [Call](text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function Clean(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function Execute(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function GetValue(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function Invoke(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function InvokeOn(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function Tidy(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function ToText(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function Trim(text As String) As String
        Return Strings.Trim(text)
    End Function
    Friend Shared Function TrimText(text As String) As String
        Return Strings.Trim(text)
    End Function
End Class
