Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class Velvet
    Friend Shared Sub Apply(column As GridColumn, caption As String)
        column.Caption = caption
    End Sub
    Friend Shared Sub Invoke(column As GridColumn, caption As String)
        column.Caption = caption
    End Sub
End Class
