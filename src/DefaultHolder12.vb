Friend NotInheritable Class DefaultHolder12
    Public Shared Function Create() As DevExpress.XtraEditors.DateEdit
        Return New DevExpress.XtraEditors.DateEdit()
    End Function
End Class
