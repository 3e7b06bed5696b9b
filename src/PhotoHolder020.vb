Friend NotInheritable Class PhotoHolder020
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsSelection
        Return view.OptionsSelection
    End Function
End Class
