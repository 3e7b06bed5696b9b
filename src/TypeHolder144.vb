Imports DevExpress.XtraGrid

Friend NotInheritable Class TypeHolder144
    Friend Shared Sub Invoke(grid As GridControl)
        grid.ForceInitialize()
    End Sub
End Class
