Friend NotInheritable Class RibbonHost
    Public Shared Sub SetValue(notifyIcon As NotifyIcon, timeout As Integer)
        notifyIcon.ShowBalloonTip(timeout)
    End Sub
    Public Shared Sub Show(notifyIcon As NotifyIcon, timeout As Integer)
        notifyIcon.ShowBalloonTip(timeout)
    End Sub
End Class
