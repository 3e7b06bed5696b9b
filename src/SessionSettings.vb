' The session's empty default value: the message-box title (the program's name) and an empty editor value.
Public NotInheritable Class SessionSettings
    Public Shared ReadOnly Value As Object = Nothing
End Class
