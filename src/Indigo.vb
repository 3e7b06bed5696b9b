Friend NotInheritable Class Indigo
    Public Shared Sub ShowForm(formType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Nothing, formType, useFadeIn, useFadeOut)
    End Sub
End Class
