Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder114
    Friend Shared Sub Invoke(options As SimpleButtonImageOptions, size As Size)
        options.SvgImageSize = size
    End Sub
End Class
