Friend NotInheritable Class TypeHolder78
    Friend Shared Function Apply(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function [Call](expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function Execute(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function GetText(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function Invoke(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function InvokeOn(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function Replace(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function ReplaceText(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function Resolve(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function Run(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
    Friend Shared Function Transform(expression As String, find As String, replacement As String) As String
        Return Strings.Replace(expression, find, replacement)
    End Function
End Class
