Friend NotInheritable Class SimpleButtonCaster
    Public Shared Function [TryCast](value As Object) As DevExpress.XtraEditors.SimpleButton
        Return TryCast(value, DevExpress.XtraEditors.SimpleButton)
    End Function
End Class
