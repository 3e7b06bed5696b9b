Friend NotInheritable Class LevelHolder
    Public Shared Sub Invoke(nodes As DevExpress.XtraGrid.GridLevelNodeCollection, relationName As String, view As DevExpress.XtraGrid.Views.Base.BaseView)
        nodes.Add(relationName, view)
    End Sub
End Class
