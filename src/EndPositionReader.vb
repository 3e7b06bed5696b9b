Friend NotInheritable Class EndPositionReader
    Public Shared Function Apply(range As DevExpress.XtraRichEdit.API.Native.DocumentRange) As DevExpress.XtraRichEdit.API.Native.DocumentPosition
        Return range.End
    End Function
End Class
