Friend NotInheritable Class StringCollectionAdder
    Friend Shared Sub Invoke(collection As System.Collections.Specialized.StringCollection, values As String())
        collection.AddRange(values)
    End Sub
End Class
