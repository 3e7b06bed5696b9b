Imports DevExpress.Spreadsheet.Functions

Friend NotInheritable Class SharedHolder1273
    Friend Shared Function Invoke(value As ParameterValue) As Double
        Return value.NumericValue
    End Function
End Class
