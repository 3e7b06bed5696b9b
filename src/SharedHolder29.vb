Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SharedHolder29
    Friend Shared Sub Apply(view As GridView, height As Integer)
        view.ViewCaptionHeight = height
    End Sub
    Friend Shared Sub Invoke(view As GridView, height As Integer)
        view.ViewCaptionHeight = height
    End Sub
End Class
