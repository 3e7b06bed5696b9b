Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class SharedHolder1482
    Friend Shared Function Invoke(e As BeforeShowMenuEventArgs) As DXPopupMenu
        Return e.Menu
    End Function
End Class
