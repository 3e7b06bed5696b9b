Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SharedHolder118
    Friend Shared Sub Invoke(properties As RepositoryItemProgressBar, maximum As Integer)
        properties.Maximum = maximum
    End Sub
    Friend Shared Sub SetMaximum(properties As RepositoryItemProgressBar, maximum As Integer)
        properties.Maximum = maximum
    End Sub
End Class
