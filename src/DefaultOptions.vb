' Default (absent) argument lists for the extra command batch of AppStartup.ExecuteCommand.
Public NotInheritable Class DefaultOptions
    Public Shared ReadOnly Empty, Value, Values, Parameters, NoParameters, EmptyParameters, None, Instance, c26dc39bd2ebde6c6861fd53a2b686cfb As String()
End Class
