Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedHolder67
    Friend Shared Sub Invoke(dialog As Object, filter As String)
        dialog.Filter = filter
    End Sub
    Friend Shared Sub SetFilter(dialog As Object, filter As String)
        dialog.Filter = filter
    End Sub
    Friend Shared Sub SetCaption(view As BaseView, caption As String)
        view.ViewCaption = caption
    End Sub
End Class
