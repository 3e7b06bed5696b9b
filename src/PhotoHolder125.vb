Friend NotInheritable Class PhotoHolder125
    Public Shared Sub Invoke(dictionary As IDictionary, key As Object, value As Object)
        dictionary.Add(key, value)
    End Sub
End Class
