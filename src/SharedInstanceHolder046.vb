Friend NotInheritable Class SharedInstanceHolder046
    Friend Shared Sub Invoke(appName As String, section As String, key As String, setting As String)
        Interaction.SaveSetting(appName, section, key, setting)
    End Sub
End Class
