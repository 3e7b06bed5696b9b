Friend NotInheritable Class RaporNumuneArrayHelper
    Public Shared Function GetLength(values As Array) As Integer
        Return values.Length
    End Function
End Class
