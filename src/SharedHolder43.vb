Imports DevExpress.XtraBars.Alerter

Friend NotInheritable Class SharedHolder43
    Friend Shared Sub Show(alert As AlertControl, owner As Form, caption As String, text As String, hotTrackedText As String, image As Image, tag As Object)
        alert.Show(owner, caption, text, hotTrackedText, image, tag)
    End Sub
End Class
