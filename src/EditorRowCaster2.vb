Friend NotInheritable Class EditorRowCaster2
    Public Shared Function TryAsEditorRow(value As Object) As DevExpress.XtraVerticalGrid.Rows.EditorRow
        Return TryCast(value, DevExpress.XtraVerticalGrid.Rows.EditorRow)
    End Function
End Class
