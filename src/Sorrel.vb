Imports DevExpress.XtraSplashScreen

Friend NotInheritable Class Sorrel
    Friend Shared Function Current() As SplashScreenManager
        Return SplashScreenManager.Default
    End Function
    Friend Shared Function GetDefault() As SplashScreenManager
        Return SplashScreenManager.Default
    End Function
    Friend Shared Function GetManager() As SplashScreenManager
        Return SplashScreenManager.Default
    End Function
    Friend Shared Function Instance() As SplashScreenManager
        Return SplashScreenManager.Default
    End Function
    Friend Shared Function Invoke() As SplashScreenManager
        Return SplashScreenManager.Default
    End Function
End Class
