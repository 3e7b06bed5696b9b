Friend NotInheritable Class TypeHolder22
    Friend Shared Function GetTag(target As Object) As Object
        Return target.Tag
    End Function
End Class
