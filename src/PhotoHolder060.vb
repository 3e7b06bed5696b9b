Friend NotInheritable Class PhotoHolder060
    Public Shared Function Run(value As Object) As Double
        Return CDbl(value)
    End Function
End Class
