Friend NotInheritable Class ProtectedInstanceHolder078
    Public Shared Function Invoke(item As DevExpress.XtraBars.BarEditItem) As Object
        Return item.EditValue
    End Function
End Class
