Friend NotInheritable Class HarborHolder
    Public Shared Sub Invoke(node As DevExpress.XtraGrid.GridLevelNode, view As DevExpress.XtraGrid.Views.Base.BaseView)
        node.LevelTemplate = view
    End Sub
End Class
