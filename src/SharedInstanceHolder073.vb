Friend NotInheritable Class SharedInstanceHolder073
    Friend Shared Function Invoke(columns As DataColumnCollection, name As String) As DataColumn
        Return columns(name)
    End Function
End Class
