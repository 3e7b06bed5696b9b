Friend NotInheritable Class LapisHolder
    Public Shared Sub Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String, value As Object)
        view.SetFocusedRowCellValue(fieldName, value)
    End Sub
    Public Shared Sub SetCellValue(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String, value As Object)
        view.SetFocusedRowCellValue(fieldName, value)
    End Sub
    Public Shared Sub Apply(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String, value As Object)
        view.SetFocusedRowCellValue(fieldName, value)
    End Sub
    Public Shared Sub SetCell(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String, value As Object)
        view.SetFocusedRowCellValue(fieldName, value)
    End Sub
End Class
