Friend NotInheritable Class FocusRings
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsFind
        Return view.OptionsFind
    End Function
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsFind
        Return view.OptionsFind
    End Function
End Class
