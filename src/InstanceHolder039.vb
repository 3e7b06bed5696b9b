Friend NotInheritable Class InstanceHolder039
    Public Shared Function GetFolderPath(folder As Environment.SpecialFolder) As String
        Return Environment.GetFolderPath(folder)
    End Function
End Class
