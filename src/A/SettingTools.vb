' Helpers of A.SettingsForm: the table kind of its query and the split of its key list.
Namespace Global.A
    Friend NotInheritable Class SettingTools
        Friend Enum TableKind
            None
        End Enum

        Friend Shared Function SplitKeys(keys As String) As String()
            If String.IsNullOrEmpty(keys) Then Return Nothing
            Return keys.Split(","c)
        End Function
    End Class
End Namespace
