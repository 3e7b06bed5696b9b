Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SharedHolder22
    Friend Shared Function Invoke(properties As RepositoryItemProgressBar) As Integer
        Return properties.Maximum
    End Function
End Class
