Friend NotInheritable Class InstanceHolder912
    Public Shared Sub SetDescription(manager As DevExpress.XtraSplashScreen.SplashScreenManager, description As String)
        manager.SetWaitFormDescription(description)
    End Sub
    Public Shared Sub Run(manager As DevExpress.XtraSplashScreen.SplashScreenManager, description As String)
        manager.SetWaitFormDescription(description)
    End Sub
End Class
