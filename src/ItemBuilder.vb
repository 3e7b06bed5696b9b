Friend NotInheritable Class ItemBuilder
    Public Shared Function Apply(sheet As DevExpress.Spreadsheet.Worksheet) As DevExpress.Spreadsheet.CellCollection
        Return sheet.Cells
    End Function
End Class
