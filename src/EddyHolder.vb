Imports DevExpress.XtraBars.Navigation

Friend NotInheritable Class EddyHolder
    Friend Shared Function c10979748b38de911641157d6c7fb43f4(e As ExpandStateChangedEventArgs) As AccordionControlElement
        Return e.Element
    End Function
End Class
