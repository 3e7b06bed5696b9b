Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SlotHolder076
    Friend Shared Sub Apply(view As GridView, visibility As ScrollVisibility)
        view.HorzScrollVisibility = visibility
    End Sub
    Friend Shared Sub Invoke(view As GridView, visibility As ScrollVisibility)
        view.HorzScrollVisibility = visibility
    End Sub
End Class
