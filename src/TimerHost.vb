Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class TimerHost
    Friend Shared Function GetProperties(bar As ProgressBarControl) As RepositoryItemProgressBar
        Return bar.Properties
    End Function
    Friend Shared Function Invoke(bar As ProgressBarControl) As RepositoryItemProgressBar
        Return bar.Properties
    End Function
End Class
