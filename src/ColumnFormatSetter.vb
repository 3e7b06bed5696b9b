Friend NotInheritable Class ColumnFormatSetter
    Public Shared Sub Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, member As String)
        properties.DisplayMember = member
    End Sub
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, member As String)
        properties.DisplayMember = member
    End Sub
    Public Shared Sub Apply(control As ListControl, member As String)
        control.DisplayMember = member
    End Sub
    Public Shared Sub Invoke(control As ListControl, member As String)
        control.DisplayMember = member
    End Sub
End Class
