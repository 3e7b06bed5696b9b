Friend NotInheritable Class PhotoHolder117
    Public Shared Function GetCount(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
    Public Shared Function Apply(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
    Public Shared Function Count(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
    Public Shared Function Invoke(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
    Public Shared Function Execute(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
    Public Shared Function InvokeOn(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
    Public Shared Function Run(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
    Public Shared Function InvokeInstance(rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
End Class
