' Default (absent) argument lists for the extra command batch of AppStartup.ExecuteCommand.
Public NotInheritable Class DefaultOptions
    Public Shared ReadOnly Empty, Value, Values, Parameters, NoParameters, EmptyParameters, None, Instance As String()
End Class
