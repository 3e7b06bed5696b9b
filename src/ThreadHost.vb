Friend NotInheritable Class ThreadHost
    Friend Shared Function Invoke(appName As String, section As String, key As String, defaultValue As String) As String
        Return Interaction.GetSetting(appName, section, key, defaultValue)
    End Function
End Class
