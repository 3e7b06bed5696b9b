' The program's name, used as the caption of A.SettingsForm's messages.
Namespace Global.A
    Friend NotInheritable Class AppInfo
        Friend Shared ReadOnly Property Caption As String
            Get
                Return Application.ProductName
            End Get
        End Property
    End Class
End Namespace
