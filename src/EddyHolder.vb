Imports DevExpress.XtraBars.Navigation

Friend NotInheritable Class EddyHolder
    Friend Shared Function GetElement(e As ExpandStateChangedEventArgs) As AccordionControlElement
        Return e.Element
    End Function
End Class
