Imports DevExpress.XtraRichEdit.API.Native

Friend NotInheritable Class SectionInserter
    Friend Shared Function Apply(document As Document, position As DocumentPosition) As Section
        Return document.InsertSection(position)
    End Function
End Class
