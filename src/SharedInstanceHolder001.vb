Imports DevExpress.Spreadsheet.Functions

Friend NotInheritable Class SharedInstanceHolder001
    Friend Shared Function Invoke(parameters As IList(Of ParameterValue), index As Integer) As ParameterValue
        Return parameters(index)
    End Function
End Class
