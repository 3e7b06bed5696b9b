Imports DevExpress.XtraRichEdit.API.Native

Friend NotInheritable Class SlotHolder078
    Friend Shared Sub Apply(section As Section, startType As SectionStartType)
        section.StartType = startType
    End Sub
End Class
