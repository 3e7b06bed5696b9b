Friend NotInheritable Class JuniperHolder
    Public Shared Sub ShowForm(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(parentForm, formType, useFadeIn, useFadeOut, throwExceptionIfAlreadyOpened)
    End Sub
    Public Shared Sub ShowWaitForm(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(parentForm, formType, useFadeIn, useFadeOut, throwExceptionIfAlreadyOpened)
    End Sub
    Public Shared Sub Invoke(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(parentForm, formType, useFadeIn, useFadeOut, throwExceptionIfAlreadyOpened)
    End Sub
    Public Shared Sub ShowWait(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(parentForm, formType, useFadeIn, useFadeOut, throwExceptionIfAlreadyOpened)
    End Sub
End Class
