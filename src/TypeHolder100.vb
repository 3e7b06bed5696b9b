Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class TypeHolder100
    Friend Shared Sub Apply(view As BaseView, name As String)
        view.Name = name
    End Sub
    Friend Shared Sub Invoke(view As BaseView, name As String)
        view.Name = name
    End Sub
End Class
