Friend NotInheritable Class CheckEditDefaults
    Public Shared Function Create() As DevExpress.XtraEditors.CheckEdit
        Return New DevExpress.XtraEditors.CheckEdit()
    End Function
End Class
