Friend NotInheritable Class RowValueConverter
    Public Shared Function [Call](text As String, startIndex As Integer, length As Integer) As String
        Return text.Substring(startIndex, length)
    End Function
End Class
