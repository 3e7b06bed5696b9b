Imports DevExpress.XtraSplashScreen

Friend NotInheritable Class SharedHolder5
    Friend Shared Sub CloseForm(throwException As Boolean)
        SplashScreenManager.CloseForm(throwException)
    End Sub
    Friend Shared Sub CloseWait(throwException As Boolean)
        SplashScreenManager.CloseForm(throwException)
    End Sub
    Friend Shared Sub CloseWaitForm(throwException As Boolean)
        SplashScreenManager.CloseForm(throwException)
    End Sub
End Class
