' Stands in for DevExpress.XtraBars.Alerter.AlertButtonClickEventArgs and its handler (DevExpress).
Namespace DevExpress.XtraBars.Alerter
    Public Delegate Sub AlertButtonClickEventHandler(sender As Object, e As AlertButtonClickEventArgs)

    Public Class AlertButtonClickEventArgs
        Inherits EventArgs

        Public Sub New(button As AlertButton, info As AlertInfo, alertForm As Form)
            Me.Button = button
            Me.Info = info
            Me.AlertForm = alertForm
        End Sub

        Public ReadOnly Property Button As AlertButton
        Public ReadOnly Property Info As AlertInfo
        Public ReadOnly Property AlertForm As Form

        Public ReadOnly Property ButtonName As String
            Get
                Return Button.Name
            End Get
        End Property
    End Class
End Namespace
