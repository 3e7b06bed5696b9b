Imports DevExpress.Spreadsheet.Functions

Friend NotInheritable Class ValueFactory
    Friend Shared Function Run(value As String) As ParameterValue
        Return CType(value, ParameterValue)
    End Function
End Class
