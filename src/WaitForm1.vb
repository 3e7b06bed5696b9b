' Wait form that SiteNoteSync shows through SplashScreenManager while it sends records to the mobile service.
Public Class WaitForm1
    Inherits DevExpress.XtraWaitForm.WaitForm
End Class
