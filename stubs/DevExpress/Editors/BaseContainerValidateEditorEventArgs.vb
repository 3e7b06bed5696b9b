' Stands in for DevExpress: DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs.
Namespace DevExpress.XtraEditors.Controls
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)
End Namespace
