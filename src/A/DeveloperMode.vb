' Whether the program runs under a developer's debugger; A.SettingsForm then reports unknown keys.
Namespace Global.A
    Friend NotInheritable Class DeveloperMode
        Friend Shared Function IsActive() As Boolean
            Return Debugger.IsAttached
        End Function
    End Class
End Namespace
