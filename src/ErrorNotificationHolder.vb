Friend NotInheritable Class ErrorNotificationHolder
    Public Shared ReadOnly ErrorNotification As YDSHataBildirim
End Class
