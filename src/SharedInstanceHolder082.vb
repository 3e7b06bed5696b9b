Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedInstanceHolder082
    Friend Shared Function GetColumn(e As CellValueChangedEventArgs) As GridColumn
        Return e.Column
    End Function
    Friend Shared Function c10979748b38de911641157d6c7fb43f4(e As CellValueChangedEventArgs) As GridColumn
        Return e.Column
    End Function
End Class
