Friend NotInheritable Class SharedHolder98
    Friend Shared Sub Apply(registry As Microsoft.VisualBasic.MyServices.RegistryProxy, keyName As String, valueName As String, value As Object, valueKind As Microsoft.Win32.RegistryValueKind)
        registry.SetValue(keyName, valueName, value, valueKind)
    End Sub
End Class
