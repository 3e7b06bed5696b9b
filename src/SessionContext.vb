' The session of the signed-in user; its user is the one ExportContext.AuthCredentials holds.
Public NotInheritable Class SessionContext
    Public Shared ReadOnly Property Current As New SessionContext()

    Public ReadOnly Property CurrentUser As ExportContext.SessionUser
        Get
            Return CType(ExportContext.AuthCredentials.Current, ExportContext.SessionUser)
        End Get
    End Property
End Class
