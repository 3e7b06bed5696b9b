Imports DevExpress.XtraBars

Friend NotInheritable Class SlotHolder101
    Friend Shared Function GetValue(item As BarCheckItem) As Boolean
        Return item.Checked
    End Function
End Class
