Friend NotInheritable Class SharedInstanceHolder040
    Friend Shared Function GetName(target As Object) As String
        Return target.Name
    End Function
    Friend Shared Function GetSource(target As Object) As String
        Return target.Name
    End Function
    Friend Shared Function GetText(target As Object) As String
        Return target.Name
    End Function
    Friend Shared Function Invoke(target As Object) As String
        Return target.Name
    End Function
    Friend Shared Function Read(target As Object) As String
        Return target.Name
    End Function
    Friend Shared Function Resolve(target As Object) As String
        Return target.Name
    End Function
End Class
