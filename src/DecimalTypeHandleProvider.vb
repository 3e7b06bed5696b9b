Friend NotInheritable Class DecimalTypeHandleProvider
    Public Shared Function GetTypeHandle() As RuntimeTypeHandle
        Return GetType(Decimal).TypeHandle
    End Function
End Class
