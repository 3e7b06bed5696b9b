Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class ScrollSteps
    Friend Shared Function Create() As GridColumn
        Return New GridColumn()
    End Function
    Friend Shared Function Run() As GridColumn
        Return New GridColumn()
    End Function
End Class
