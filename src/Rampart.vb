Friend NotInheritable Class Rampart
    Public Shared Function Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit) As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
        Return properties.CalendarTimeProperties
    End Function
    Public Shared Function Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit) As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
        Return properties.CalendarTimeProperties
    End Function
End Class
