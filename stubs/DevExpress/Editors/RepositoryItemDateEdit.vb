' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemDateEdit and RepositoryItemTimeEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        Public Property MinValue As Date
        Public Property MaxValue As Date
    End Class
End Namespace
