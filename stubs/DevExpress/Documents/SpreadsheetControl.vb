' Stands in for DevExpress: DevExpress.XtraSpreadsheet.SpreadsheetControl, showing and editing the first worksheet on a DataGridView.
Imports System.IO
Imports DevExpress.Spreadsheet
Namespace DevExpress.XtraSpreadsheet
    Public Class SpreadsheetControl
        Inherits DataGridView

        Public Sub New()
            AllowUserToAddRows = False
            ColumnCount = 26
            For i = 0 To 25
                Columns(i).HeaderText = ChrW(AscW("A"c) + i)
                Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            AddHandler _book.Changed, Sub()
                                             ShowSheet()
                                             Modified = True
                                         End Sub
            ShowSheet()
        End Sub

        Private ReadOnly _book As New Workbook()
        Public ReadOnly Property Document As IWorkbook
            Get
                Return _book
            End Get
        End Property
        Public Property Modified As Boolean

        Private ReadOnly Property Sheet As Worksheet
            Get
                Return _book.Sheets(0)
            End Get
        End Property

        Private Function Reference(column As Integer, row As Integer) As String
            Return Columns(column).HeaderText & (row + 1)
        End Function

        Private Sub ShowSheet()
            Dim last = Sheet.Data.Keys.Select(Function(k) CInt(k.TrimStart("ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray()))).DefaultIfEmpty(0).Max()
            RowCount = Math.Max(50, last + 10)
            For r = 0 To RowCount - 1
                Rows(r).HeaderCell.Value = CStr(r + 1)
                For c = 0 To ColumnCount - 1
                    Dim value = Sheet.GetValue(Reference(c, r))
                    Me(c, r).Value = If(TypeOf value Is Exception, "#VALUE!", value)
                Next
            Next
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowSheet()
        End Sub

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            Dim value As Object = Nothing
            Sheet.Data.TryGetValue(Reference(e.ColumnIndex, e.RowIndex), value)
            Me(e.ColumnIndex, e.RowIndex).Value = value
            MyBase.OnCellBeginEdit(e)
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            Dim text = CStr(Me(e.ColumnIndex, e.RowIndex).Value)
            Dim old As Object = Nothing
            Sheet.Data.TryGetValue(Reference(e.ColumnIndex, e.RowIndex), old)
            Dim number As Double
            If text <> CStr(old) Then Sheet.Cells(Reference(e.ColumnIndex, e.RowIndex)).SetValue(If(Double.TryParse(text, number), CObj(number), If(text = "", Nothing, text)))
            If text = CStr(old) Then ShowSheet()
        End Sub

        Public Function LoadDocument(stream As Stream, format As DocumentFormat) As Boolean
            LoadDocument = _book.LoadDocument(stream)
            Modified = False
        End Function

        Public Sub SaveDocument(stream As Stream, format As DocumentFormat)
            _book.SaveDocument(stream)
        End Sub

        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            Using stream = File.Create(fileName)
                _book.SaveDocument(stream)
            End Using
        End Sub
    End Class

    Public Class SpreadsheetFormulaBar
        Inherits UserControl
    End Class
End Namespace
