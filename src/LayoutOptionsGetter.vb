Friend NotInheritable Class LayoutOptionsGetter
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsLayout
        Return view.OptionsLayout
    End Function
End Class
