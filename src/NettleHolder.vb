Friend NotInheritable Class NettleHolder
    Public Shared Function [Call](view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer, fieldName As String) As Object
        Return view.GetRowCellValue(rowHandle, fieldName)
    End Function
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer, fieldName As String) As Object
        Return view.GetRowCellValue(rowHandle, fieldName)
    End Function
    Public Shared Function GetCellValue(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer, fieldName As String) As Object
        Return view.GetRowCellValue(rowHandle, fieldName)
    End Function
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer, fieldName As String) As Object
        Return view.GetRowCellValue(rowHandle, fieldName)
    End Function
    Public Shared Function GetCell(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer, fieldName As String) As Object
        Return view.GetRowCellValue(rowHandle, fieldName)
    End Function
End Class
