Friend NotInheritable Class ColumnAccessor
    Public Shared Function GetRow(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
    Public Shared Function Invoke(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
    Public Shared Function GetItem(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
    Public Shared Function Apply(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
    Public Shared Function Row(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
    Public Shared Function Execute(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
    Public Shared Function GetAt(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
    Public Shared Function InvokeOn(rows As DataRowCollection, index As Integer) As DataRow
        Return rows(index)
    End Function
End Class
