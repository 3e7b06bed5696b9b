Friend NotInheritable Class CanvasBounds
    Public Shared Sub Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView, caption As String)
        view.ViewCaption = caption
    End Sub
    Public Shared Sub Apply(view As DevExpress.XtraGrid.Views.Grid.GridView, caption As String)
        view.ViewCaption = caption
    End Sub
End Class
