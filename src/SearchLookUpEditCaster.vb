Friend NotInheritable Class SearchLookUpEditCaster
    Public Shared Function [TryCast](value As Object) As DevExpress.XtraEditors.SearchLookUpEdit
        Return TryCast(value, DevExpress.XtraEditors.SearchLookUpEdit)
    End Function
End Class
