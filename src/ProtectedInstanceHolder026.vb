Friend NotInheritable Class ProtectedInstanceHolder026
    Public Shared Function GetCellValue(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function GetRowValue(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function Find(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function Execute(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function GetFocusedCellValue(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function GetValue(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function Read(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
    Public Shared Function GetFocusedValue(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
End Class
