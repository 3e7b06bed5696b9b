' Stands in for DevExpress.XtraBars.Navigation.ExpandStateChangedEventArgs and its handler (DevExpress).
Namespace DevExpress.XtraBars.Navigation
    Public Delegate Sub ExpandStateChangedEventHandler(sender As Object, e As ExpandStateChangedEventArgs)

    Public Class ExpandStateChangedEventArgs
        Inherits EventArgs

        Public Sub New(element As AccordionControlElement)
            Me.Element = element
        End Sub

        Public ReadOnly Property Element As AccordionControlElement
    End Class
End Namespace
