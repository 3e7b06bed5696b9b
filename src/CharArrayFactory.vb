Friend NotInheritable Class CharArrayFactory
    Public Shared Function CreateChars(length As Integer) As Char()
        Return New Char(length - 1) {}
    End Function
End Class
