' The running session: AppData.Session.Current gives the logged-in user's credentials.
Friend NotInheritable Class AppData
    Friend NotInheritable Class Session
        Friend Shared ReadOnly Property Current As ExportContext.LoginInfo
            Get
                Return ExportContext.AuthCredentials.LoginCredentials
            End Get
        End Property
    End Class
End Class
