' Stands in for DevExpress.XtraBars.Alerter.AlertButton (DevExpress): a button shown on each alert.
Namespace DevExpress.XtraBars.Alerter
    Public Class AlertButton
        Public Sub New()
        End Sub

        Public Sub New(image As Image)
            Me.Image = image
        End Sub

        Public Property Name As String = ""
        Public Property Hint As String = ""
        Public Property Image As Image
    End Class
End Namespace
