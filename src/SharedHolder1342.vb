Friend NotInheritable Class SharedHolder1342
    Friend Shared Sub Add(rows As DataRowCollection, row As DataRow)
        rows.Add(row)
    End Sub
    Friend Shared Sub Apply(rows As DataRowCollection, row As DataRow)
        rows.Add(row)
    End Sub
End Class
