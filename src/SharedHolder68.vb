Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder68
    Friend Shared Function Create() As ComboBoxEdit
        Return New ComboBoxEdit()
    End Function
End Class
