Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class TypeHolder17
    Friend Shared Function Apply(view As GridView) As GridOptionsSelection
        Return view.OptionsSelection
    End Function
    Friend Shared Function Invoke(view As GridView) As GridOptionsSelection
        Return view.OptionsSelection
    End Function
End Class
