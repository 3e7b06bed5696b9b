Friend NotInheritable Class LaboratuvarArrayHelper
    Public Shared Function GetLength(values As Array) As Integer
        Return values.Length
    End Function
End Class
