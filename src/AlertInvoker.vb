Friend NotInheritable Class AlertInvoker
    Public Shared Sub Invoke(alert As DevExpress.XtraBars.Alerter.AlertControl, owner As Form, caption As String, text As String, hotTrackedText As String, image As Image, tag As Object, autoHeight As Boolean)
        alert.Show(owner, caption, text, hotTrackedText, image, tag, autoHeight)
    End Sub
End Class
