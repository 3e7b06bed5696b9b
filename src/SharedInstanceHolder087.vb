Friend NotInheritable Class SharedInstanceHolder087
    Friend Shared Function ToText(value As Object) As String
        Return value.ToString()
    End Function
End Class
