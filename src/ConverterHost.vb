Friend NotInheritable Class ConverterHost
    Public Shared Sub Invoke(options As DevExpress.XtraEditors.SimpleButtonImageOptions, image As Image)
        options.Image = image
    End Sub
    Public Shared Sub Apply(options As DevExpress.XtraEditors.SimpleButtonImageOptions, image As Image)
        options.Image = image
    End Sub
End Class
