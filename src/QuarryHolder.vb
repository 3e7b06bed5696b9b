Friend NotInheritable Class QuarryHolder
    Public Shared Function Text() As String
        Return String.Empty
    End Function
End Class
