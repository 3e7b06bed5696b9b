' Message loop of the notifier mode (AppStartup.Main): a tray icon, shared as Current, beside the status form that AppStartup prepares; the loop shows that form and ends when it closes.
Public NotInheritable Class NotifierContext
    Inherits ApplicationContext

    Public Shared Current As NotifyIcon

    Public Shared ReadOnly Property TrayIcon As NotifyIcon
        Get
            Return Current
        End Get
    End Property

    Public Shared ReadOnly Property Worker As NotifyIcon
        Get
            Return Current
        End Get
    End Property

    Public Sub New(ByVal record As PageScraper.Document)
        Current = New NotifyIcon()
        Current.Icon = AppResources.Pasif
        Current.Text = Strings.Left(record.Title, 63)
        My.Forms.StatusForm.Text = record.Title
        Current.Visible = True
        MainForm = My.Forms.StatusForm
    End Sub

    Protected Overrides Sub ExitThreadCore()
        Current.Visible = False
        MyBase.ExitThreadCore()
    End Sub
End Class
