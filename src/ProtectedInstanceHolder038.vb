Friend NotInheritable Class ProtectedInstanceHolder038
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Base.BaseView) As Object
        Return view.Tag
    End Function
    Public Shared Function GetTag(view As DevExpress.XtraGrid.Views.Base.BaseView) As Object
        Return view.Tag
    End Function
End Class
