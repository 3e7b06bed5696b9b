Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet

Friend NotInheritable Class SharedHolder14
    Friend Shared Function Apply(control As SpreadsheetControl) As IWorkbook
        Return control.Document
    End Function
End Class
