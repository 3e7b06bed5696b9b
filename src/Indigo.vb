Friend NotInheritable Class Indigo
    Public Shared Sub Initialize(basePath As String, upgrade As Boolean, save As Boolean)
        My.Settings.Upgrade()
    End Sub
End Class
