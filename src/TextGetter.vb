Friend NotInheritable Class TextGetter
    Friend Shared Function GetText(icon As NotifyIcon) As String
        Return icon.BalloonTipText
    End Function
End Class
