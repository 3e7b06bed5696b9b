' Stands in for DevExpress.XtraBars.Alerter.AlertClickEventArgs and its handler (DevExpress).
Namespace DevExpress.XtraBars.Alerter
    Public Delegate Sub AlertClickEventHandler(sender As Object, e As AlertClickEventArgs)

    Public Class AlertClickEventArgs
        Inherits EventArgs

        Public Sub New(info As AlertInfo, alertForm As Form)
            Me.Info = info
            Me.AlertForm = alertForm
        End Sub

        Public ReadOnly Property Info As AlertInfo
        Public ReadOnly Property AlertForm As Form
    End Class
End Namespace
