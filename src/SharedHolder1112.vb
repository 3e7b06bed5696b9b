Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SharedHolder1112
    Friend Shared Function Apply(view As GridView) As GridOptionsView
        Return view.OptionsView
    End Function
    Friend Shared Function GridOptionsViewGetterAlt(view As GridView) As GridOptionsView
        Return view.OptionsView
    End Function
    Friend Shared Function Invoke(view As GridView) As GridOptionsView
        Return view.OptionsView
    End Function
End Class
