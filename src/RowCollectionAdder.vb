Friend NotInheritable Class RowCollectionAdder
    Public Shared Sub Apply(rows As DataRowCollection, row As DataRow, position As Integer)
        rows.InsertAt(row, position)
    End Sub
End Class
