' The SMS and tray-message settings PageScraper.SubmitWithPrompt and SendTrayNotice pass to the message commands.
Friend NotInheritable Class CManager
    Public Shared SMSC, Telefon, Baslik, knlNo, param_GizliModAktif As String
    Public Shared MesajGonderildi As Integer
End Class
