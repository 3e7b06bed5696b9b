Friend NotInheritable Class TypeHolder65
    Friend Shared Function Apply(resources As System.ComponentModel.ComponentResourceManager, name As String) As String
        Return resources.GetString(name)
    End Function
End Class
