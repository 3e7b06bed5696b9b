Imports DevExpress.XtraSpreadsheet
Imports Xunit

Public Class TextCustomFunctionTests

    <Fact>
    Public Sub SheetFormulasWriteEachAmountInWords()
        Using sheet As New SpreadsheetControl()
            sheet.Document.CustomFunctions.Add(New TextCustomFunction())
            Dim cells = sheet.Document.Worksheets("Sheet1")
            cells.Cells("A1").SetValue(1234.5)
            cells.Cells("B1").SetValue("=MaXongs(A1)")
            cells.Cells("B2").SetValue("=MaXongs(800)")
            cells.Cells("B3").SetValue("=MaXongs(100)")
            cells.Cells("B4").SetValue("=MaXongs(2000008.07)")
            Assert.Equal("Nghìn Hai Trăm Ba Mươi Bốn Đồng Năm Mươi Đồng ", sheet(1, 0).Value)
            Assert.Equal("Tám Trăm Đồng ", sheet(1, 1).Value)
            Assert.Equal("Trăm Đồng ", sheet(1, 2).Value)
            Assert.Equal("Hai Triệu Tám Đồng Bảy Đồng ", sheet(1, 3).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroGivesNoWords()
        Using sheet As New SpreadsheetControl()
            sheet.Document.CustomFunctions.Add(New TextCustomFunction())
            sheet.Document.Worksheets("Sheet1").Cells("A1").SetValue("=MaXongs(0)")
            Assert.Equal("", sheet(0, 0).Value)
        End Using
    End Sub
End Class
