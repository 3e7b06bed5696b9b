Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedInstanceHolder082
    Friend Shared Function GetColumn(e As CellValueChangedEventArgs) As GridColumn
        Return e.Column
    End Function
End Class
