' Stands in for DevExpress.XtraGrid: format rules of a grid view (plain properties).
Namespace DevExpress.XtraGrid
    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As Columns.GridColumn
        Public Property ColumnApplyTo As Columns.GridColumn
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleBase
        Public Property ApplyToRow As Boolean
    End Class

    Public Class GridFormatRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridFormatRule)
    End Class
End Namespace
