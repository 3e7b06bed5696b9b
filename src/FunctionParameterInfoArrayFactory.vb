Friend NotInheritable Class FunctionParameterInfoArrayFactory
    Public Shared Function CreateFunctionParameterInfos(length As Integer) As DevExpress.Spreadsheet.Functions.ParameterInfo()
        Return New DevExpress.Spreadsheet.Functions.ParameterInfo(length - 1) {}
    End Function
End Class
