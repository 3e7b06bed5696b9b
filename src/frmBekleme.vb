' The wait form MainForm2's SplashScreenManager shows while rows are sent.
Public Class frmBekleme
    Inherits DevExpress.XtraWaitForm.WaitForm
End Class
