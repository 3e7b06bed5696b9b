Friend NotInheritable Class ProtectedInstanceHolder031
    Public Shared Sub SetValue(notifyIcon As NotifyIcon, title As String)
        notifyIcon.BalloonTipTitle = title
    End Sub
    Public Shared Sub SetTitle(notifyIcon As NotifyIcon, title As String)
        notifyIcon.BalloonTipTitle = title
    End Sub
End Class
