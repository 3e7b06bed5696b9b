Friend NotInheritable Class LexerTables
    Public Shared Sub Add(items As DevExpress.XtraBars.Strings, value As String)
        items.Add(value)
    End Sub
End Class
