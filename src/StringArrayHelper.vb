Friend NotInheritable Class StringArrayHelper
    Friend Shared Function GetLength(values As Array) As Integer
        Return values.Length
    End Function
End Class
