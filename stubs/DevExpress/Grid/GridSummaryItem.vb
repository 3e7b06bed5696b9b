' Stands in for DevExpress.XtraGrid: summary items of columns and groups.
Imports DevExpress.Data

Namespace DevExpress.XtraGrid
    Public Class GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Public Property SummaryValue As Object
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As Columns.GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub
        Public Property ShowInGroupColumnFooter As Columns.GridColumn
    End Class

    Public Class GridSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)
        Public Sub AddRange(items As GridSummaryItem())
            For Each x In items
                Add(x)
            Next
        End Sub
    End Class
End Namespace
