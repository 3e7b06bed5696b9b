Friend NotInheritable Class InstanceHolder1052
    Public Shared Function Apply(workbook As DevExpress.Spreadsheet.IWorkbook) As DevExpress.Spreadsheet.WorksheetCollection
        Return workbook.Worksheets
    End Function
End Class
