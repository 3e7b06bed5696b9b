Friend NotInheritable Class Yew
    Friend Shared Function GetName(target As Object) As String
        Return target.Name
    End Function
End Class
