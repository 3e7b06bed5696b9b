' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemCollection.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class
End Namespace
