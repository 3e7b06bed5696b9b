Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SessionTokens
    Friend Shared Sub Apply(view As ColumnView, rowHandle As Integer, fieldName As String, value As Object)
        view.SetRowCellValue(rowHandle, fieldName, value)
    End Sub
    Friend Shared Sub Invoke(view As ColumnView, rowHandle As Integer, fieldName As String, value As Object)
        view.SetRowCellValue(rowHandle, fieldName, value)
    End Sub
    Friend Shared Sub SetCellValue(view As ColumnView, rowHandle As Integer, fieldName As String, value As Object)
        view.SetRowCellValue(rowHandle, fieldName, value)
    End Sub
    Friend Shared Sub SetValue(view As ColumnView, rowHandle As Integer, fieldName As String, value As Object)
        view.SetRowCellValue(rowHandle, fieldName, value)
    End Sub
End Class
