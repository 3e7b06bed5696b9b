' Loads the record picked in a search lookup editor and writes its fields, plus today's date, into
' the spreadsheet. OnSearchClick only turns the editor's value into an id. WriteReport runs the
' query, fills the cells and then passes the same id to BuildReport.
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub OnSearchClick(sender As Object, e As EventArgs)

        Try

            Dim Arama_LE As SearchLookUpEdit
            Dim Kayit_Id As Integer
            Arama_LE = TryCast(sender, SearchLookUpEdit)
            ' If the sender is not a SearchLookUpEdit, or EditValue is not numeric, an exception
            ' is raised here, and the empty Catch ends the handler without writing anything.
            Kayit_Id = CInt(Arama_LE.EditValue)
            WriteReport(Kayit_Id)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub WriteReport(recordId As Integer)
        Try

            ' String.Format inserts the record id into the query text held in resources.
            Dim DT As DataTable = AppStartup.QueryTable(String.Format(My.Resources.leasing_izleme,
                                                                      recordId
                                                                      ), , "", 270000)

            ' When no row or more than one row comes back, the sheet stays unchanged and
            ' BuildReport does not run.
            If DT.Rows.Count = 1 Then
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(Now.Date)
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)("") & "" & DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)(""))
                SpreadsheetControl1.Document.Worksheets("").Cells("").SetValue(DT.Rows(0)("") & "" & DT.Rows(0)(""))
                ' BuildReport runs only if every cell write above succeeded, because any exception
                ' jumps straight to the message box.
                BuildReport(recordId)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, SessionSettings.Value)
        End Try
    End Sub


End Class
