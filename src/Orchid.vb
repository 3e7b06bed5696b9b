Friend NotInheritable Class Orchid
    Public Shared Sub SetIcon(notifyIcon As NotifyIcon, icon As Icon)
        notifyIcon.Icon = icon
    End Sub
    Public Shared Sub SetImage(notifyIcon As NotifyIcon, icon As Icon)
        notifyIcon.Icon = icon
    End Sub
    Public Shared Sub Start(notifyIcon As NotifyIcon, icon As Icon)
        notifyIcon.Icon = icon
    End Sub
End Class
