Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SlotHolder052
    Friend Shared Function GetPoint(e As PopupMenuShowingEventArgs) As Point
        Return e.Point
    End Function
    Friend Shared Function Invoke(e As PopupMenuShowingEventArgs) As Point
        Return e.Point
    End Function
    Friend Shared Function Read(e As PopupMenuShowingEventArgs) As Point
        Return e.Point
    End Function
End Class
