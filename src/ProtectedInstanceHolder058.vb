Friend NotInheritable Class ProtectedInstanceHolder058
    Public Shared Sub Invoke(control As DevExpress.XtraEditors.GroupControl, value As Integer)
        control.Height = value
    End Sub
End Class
