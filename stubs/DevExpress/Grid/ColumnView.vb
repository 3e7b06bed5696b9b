' Stands in for DevExpress.XtraGrid.Views.Base.ColumnView: the view kind with columns, rows and format rules; GridView does the work.
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    Public MustInherit Class ColumnView
        Inherits BaseView
        Public ReadOnly Property FormatRules As New GridFormatRuleCollection()
        Public MustOverride Property FocusedRowHandle As Integer
        Public MustOverride Property FocusedColumn As GridColumn
        Public MustOverride Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
    End Class
End Namespace
