Friend NotInheritable Class InstanceHolder124
    Public Shared Function GetSummaryValue(item As DevExpress.XtraGrid.GridSummaryItem) As Object
        Return item.SummaryValue
    End Function
End Class
