Friend NotInheritable Class Jungle
    Public Shared Function Invoke(value As DevExpress.Spreadsheet.Functions.ParameterValue) As Boolean
        Return value.IsError
    End Function
End Class
