Friend NotInheritable Class ProtectedInstanceHolder063
    Public Shared Sub Write(notifyIcon As NotifyIcon, text As String)
        notifyIcon.Text = text
    End Sub
    Public Shared Sub SetText(notifyIcon As NotifyIcon, text As String)
        notifyIcon.Text = text
    End Sub
    Public Shared Sub RunWorkerAsync(notifyIcon As NotifyIcon, text As String)
        notifyIcon.Text = text
    End Sub
End Class
