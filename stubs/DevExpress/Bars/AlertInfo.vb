' Stands in for DevExpress.XtraBars.Alerter.AlertInfo (DevExpress): the content of one alert.
Namespace DevExpress.XtraBars.Alerter
    Public Class AlertInfo
        Public Sub New(caption As String, text As String)
            Me.Caption = caption
            Me.Text = text
        End Sub

        Public Property Caption As String
        Public Property Text As String
        Public Property HotTrackedText As String
        Public Property Image As Image
        Public Property Tag As Object
    End Class
End Namespace
