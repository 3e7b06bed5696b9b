' Message loop of the notifier mode (AppStartup.Main): a tray icon, shared as Current, that opens the status form and ends the session.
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
        Current.ContextMenuStrip = New ContextMenuStrip()
        Current.ContextMenuStrip.Items.Add("Durum", Nothing, AddressOf OnOpen)
        Current.ContextMenuStrip.Items.Add("Çıkış", Nothing, AddressOf OnExit)
        AddHandler Current.DoubleClick, AddressOf OnOpen
        My.Forms.StatusForm.Text = record.Title
        Current.Visible = True
    End Sub

    Private Sub OnOpen(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.StatusForm.Show()
        My.Forms.StatusForm.Activate()
    End Sub

    Private Sub OnExit(ByVal sender As Object, ByVal e As EventArgs)
        ExitThread()
    End Sub

    Protected Overrides Sub ExitThreadCore()
        Current.Visible = False
        MyBase.ExitThreadCore()
    End Sub
End Class
