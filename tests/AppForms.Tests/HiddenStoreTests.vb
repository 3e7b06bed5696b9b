Imports Xunit

Public Class HiddenStoreTests

    <Fact>
    Public Sub HiddenStringReadStopsWithNotSupported()
        Dim ex = Assert.Throws(Of NotSupportedException)(Function() StringTable.GetString(17421))
        Assert.Contains("not part of its source", ex.Message)
    End Sub
End Class
