Friend NotInheritable Class SharedInstanceHolder044
    Friend Shared Function Replace(expression As String, find As String, replacement As String, start As Integer, count As Integer, compareOption As CompareMethod) As String
        Return Strings.Replace(expression, find, replacement, start, count, compareOption)
    End Function
    Friend Shared Function ReplaceText(expression As String, find As String, replacement As String, start As Integer, count As Integer, compareOption As CompareMethod) As String
        Return Strings.Replace(expression, find, replacement, start, count, compareOption)
    End Function
End Class
