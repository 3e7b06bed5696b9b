Friend NotInheritable Class TypeHolder69
    Friend Shared Function Apply(text As String, value As String) As Integer
        Return text.IndexOf(value)
    End Function
    Friend Shared Function [Call](text As String, value As String) As Integer
        Return text.IndexOf(value)
    End Function
    Friend Shared Function Find(text As String, value As String) As Integer
        Return text.IndexOf(value)
    End Function
    Friend Shared Function FindText(text As String, value As String) As Integer
        Return text.IndexOf(value)
    End Function
    Friend Shared Function IndexOf(text As String, value As String) As Integer
        Return text.IndexOf(value)
    End Function
    Friend Shared Function Invoke(text As String, value As String) As Integer
        Return text.IndexOf(value)
    End Function
    Friend Shared Function Run(text As String, value As String) As Integer
        Return text.IndexOf(value)
    End Function
End Class
