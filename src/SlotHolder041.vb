Friend NotInheritable Class SlotHolder041
    Friend Shared Function Invoke() As List(Of PageScraper.ImportRow)
        Return New List(Of PageScraper.ImportRow)()
    End Function
End Class
