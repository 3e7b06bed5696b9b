''' <summary>The program's current configuration: the setting MainForm runs through DataAccess2.Execute.</summary>
Friend NotInheritable Class AppConfig
    Friend Shared ReadOnly Property Current As New AppConfig()
    Friend Property Setting As String = ""
End Class
