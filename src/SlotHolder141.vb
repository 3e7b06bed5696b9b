Friend NotInheritable Class SlotHolder141
    Friend Shared Function AsString(value As Object) As String
        Return value.ToString()
    End Function
    Friend Shared Function GetPath(value As Object) As String
        Return value.ToString()
    End Function
    Friend Shared Function GetValue(value As Object) As String
        Return value.ToString()
    End Function
    Friend Shared Function ToText(value As Object) As String
        Return value.ToString()
    End Function
End Class
