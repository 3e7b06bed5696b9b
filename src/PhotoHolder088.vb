Friend NotInheritable Class PhotoHolder088
    Public Shared Sub SetNewItemRowPosition(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, position As DevExpress.XtraGrid.Views.Grid.NewItemRowPosition)
        options.NewItemRowPosition = position
    End Sub
End Class
