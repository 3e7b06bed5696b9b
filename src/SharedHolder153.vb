Friend NotInheritable Class SharedHolder153
    Friend Shared Function GetValue() As String
        Return Environment.MachineName
    End Function
    Friend Shared Function GetVersion() As String
        Return Application.ProductVersion
    End Function
End Class
