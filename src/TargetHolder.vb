' Keeps one shared DevExpress ProgressWaitForm reference, Nothing until some code sets it.
Imports DevExpress.XtraWaitForm

Friend NotInheritable Class TargetHolder
    Friend Shared Target As ProgressWaitForm
End Class
