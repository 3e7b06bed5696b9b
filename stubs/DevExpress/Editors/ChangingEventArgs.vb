' Stands in for DevExpress: DevExpress.XtraEditors.Controls.ChangingEventArgs.
Namespace DevExpress.XtraEditors.Controls
    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class
    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)
End Namespace
