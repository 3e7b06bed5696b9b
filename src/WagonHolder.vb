Friend NotInheritable Class WagonHolder
    Friend Shared Sub SetBalloonTipIcon(icon As NotifyIcon, tipIcon As ToolTipIcon)
        icon.BalloonTipIcon = tipIcon
    End Sub
    Friend Shared Sub SetValue(icon As NotifyIcon, tipIcon As ToolTipIcon)
        icon.BalloonTipIcon = tipIcon
    End Sub
End Class
