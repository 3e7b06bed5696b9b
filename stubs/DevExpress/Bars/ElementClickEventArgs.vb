' Stands in for DevExpress.XtraBars.Navigation.ElementClickEventArgs and its handler (DevExpress).
Namespace DevExpress.XtraBars.Navigation
    Public Delegate Sub ElementClickEventHandler(sender As Object, e As ElementClickEventArgs)

    Public Class ElementClickEventArgs
        Inherits EventArgs

        Public Sub New(element As AccordionControlElement)
            Me.Element = element
        End Sub

        Public ReadOnly Property Element As AccordionControlElement
        Public Property Handled As Boolean
    End Class
End Namespace
