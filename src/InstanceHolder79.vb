Friend NotInheritable Class InstanceHolder79
    Public Shared Function GetFlag(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior) As Boolean
        Return options.ReadOnly
    End Function
End Class
