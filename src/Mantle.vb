Friend NotInheritable Class Mantle
    Public Shared Function Run(value As Double) As Double
        Return Math.Floor(value)
    End Function
End Class
