Friend NotInheritable Class DateBuilder
    Public Shared Sub Build(ByRef target As Date, year As Integer, month As Integer, day As Integer)
        target = New Date(year, month, day)
    End Sub
End Class
