Friend NotInheritable Class AnvilHolder
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsCustomization
        Return view.OptionsCustomization
    End Function
End Class
