Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class TypeHolder62
    Friend Shared Function Apply(column As GridColumn) As FormatInfo
        Return column.DisplayFormat
    End Function
End Class
