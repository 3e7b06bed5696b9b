Friend NotInheritable Class DefaultBinder
    Public Shared ReadOnly Value As Boolean()
    Public Shared ReadOnly Empty As Boolean()
    Public Shared ReadOnly Instance As Boolean()
End Class
