Friend NotInheritable Class InstanceHolder363
    Public Shared Function Apply(document As DevExpress.XtraRichEdit.API.Native.Document) As DevExpress.XtraRichEdit.API.Native.DocumentRange
        Return document.Range
    End Function
End Class
