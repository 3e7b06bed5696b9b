Friend NotInheritable Class ExpressionSetter
    Public Shared Sub Apply(column As DevExpress.XtraGrid.Columns.GridColumn, expression As String)
        column.UnboundExpression = expression
    End Sub
End Class
