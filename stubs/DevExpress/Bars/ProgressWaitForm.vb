' Stands in for DevExpress.XtraWaitForm.ProgressWaitForm (DevExpress).
Namespace DevExpress.XtraWaitForm
    Public Class ProgressWaitForm
        Inherits WaitForm
    End Class
End Namespace
