Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SlotHolder021
    Friend Shared Function GetValue(e As CellValueChangedEventArgs) As Object
        Return e.Value
    End Function
End Class
