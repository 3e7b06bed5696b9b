Friend NotInheritable Class ProtectedInstanceHolder050
    Public Shared Sub SetMessage(manager As DevExpress.XtraSplashScreen.SplashScreenManager, caption As String)
        manager.SetWaitFormCaption(caption)
    End Sub
    Public Shared Sub SetCaption(manager As DevExpress.XtraSplashScreen.SplashScreenManager, caption As String)
        manager.SetWaitFormCaption(caption)
    End Sub
End Class
