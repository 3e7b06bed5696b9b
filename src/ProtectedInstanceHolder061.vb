Friend NotInheritable Class ProtectedInstanceHolder061
    Public Shared Function Apply(sheets As DevExpress.Spreadsheet.WorksheetCollection, name As String) As DevExpress.Spreadsheet.Worksheet
        Return sheets(name)
    End Function
End Class
