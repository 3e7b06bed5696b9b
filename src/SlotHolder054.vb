Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SlotHolder054
    Friend Shared Function Apply(view As GridView) As GridOptionsBehavior
        Return view.OptionsBehavior
    End Function
    Friend Shared Function GetOptionsBehavior(view As GridView) As GridOptionsBehavior
        Return view.OptionsBehavior
    End Function
    Friend Shared Function Invoke(view As GridView) As GridOptionsBehavior
        Return view.OptionsBehavior
    End Function
End Class
