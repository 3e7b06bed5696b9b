Friend NotInheritable Class PhotoHolder125
    Public Shared Sub Invoke(Of TKey, TValue)(dictionary As Dictionary(Of TKey, TValue), key As TKey, value As TValue)
        dictionary.Add(key, value)
    End Sub
End Class
