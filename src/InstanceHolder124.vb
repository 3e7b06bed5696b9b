Friend NotInheritable Class InstanceHolder124
    Public Shared Function c10979748b38de911641157d6c7fb43f4(item As DevExpress.XtraGrid.GridSummaryItem) As Object
        Return item.SummaryValue
    End Function
End Class
