Friend NotInheritable Class ErrorHolder
    Public Shared ReadOnly [Error] As Exception
End Class
