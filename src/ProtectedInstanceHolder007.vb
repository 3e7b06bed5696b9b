Friend NotInheritable Class ProtectedInstanceHolder007
    Public Shared Function GetValue(item As DevExpress.XtraBars.BarEditItem) As Object
        Return item.EditValue
    End Function
    Public Shared Function Apply(item As DevExpress.XtraBars.BarEditItem) As Object
        Return item.EditValue
    End Function
End Class
