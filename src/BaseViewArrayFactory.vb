Friend NotInheritable Class BaseViewArrayFactory
    Public Shared Function CreateArray(length As Integer) As DevExpress.XtraGrid.Views.Base.BaseView()
        Return New DevExpress.XtraGrid.Views.Base.BaseView(length - 1) {}
    End Function
End Class
