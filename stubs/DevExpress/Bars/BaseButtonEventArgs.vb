' Stands in for DevExpress.XtraBars.Docking2010.BaseButtonEventArgs and its handler (DevExpress).
Namespace DevExpress.XtraBars.Docking2010
    Public Delegate Sub BaseButtonEventHandler(sender As Object, e As BaseButtonEventArgs)

    Public Class BaseButtonEventArgs
        Inherits EventArgs

        Public Sub New(button As Object)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As Object
    End Class
End Namespace
