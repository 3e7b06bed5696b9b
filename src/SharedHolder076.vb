Imports DevExpress.XtraVerticalGrid.Rows

Friend NotInheritable Class SharedHolder076
    Friend Shared Function Resolve(row As BaseRow) As BaseRow
        Return row.ParentRow
    End Function
End Class
