' Setting keys A.SettingsForm met without a default, recorded in developer mode.
Namespace Global.A
    Friend NotInheritable Class MissingKeys
        Friend Shared ReadOnly Keys As New List(Of String)

        Friend Shared Sub Record(key As String)
            Keys.Add(key)
        End Sub
    End Class
End Namespace
