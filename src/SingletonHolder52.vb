Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SingletonHolder52
    Friend Shared Function Apply(view As GridView) As GridViewAppearances
        Return view.Appearance
    End Function
    Friend Shared Function Invoke(view As GridView) As GridViewAppearances
        Return view.Appearance
    End Function
End Class
