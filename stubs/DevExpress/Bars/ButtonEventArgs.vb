' Stands in for DevExpress.XtraBars.Docking2010.ButtonEventArgs and ButtonEventHandler (DevExpress).
Namespace DevExpress.XtraBars.Docking2010
    Public Delegate Sub ButtonEventHandler(sender As Object, e As ButtonEventArgs)

    Public Class ButtonEventArgs
        Inherits BaseButtonEventArgs

        Public Sub New(button As Object)
            MyBase.New(button)
        End Sub
    End Class
End Namespace
