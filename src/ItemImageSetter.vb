Friend NotInheritable Class ItemImageSetter
    Public Shared Sub SetImage(options As DevExpress.XtraBars.BarItemImageOptions, image As Image)
        options.Image = image
    End Sub
    Public Shared Sub Apply(options As DevExpress.XtraBars.BarItemImageOptions, image As Image)
        options.Image = image
    End Sub
End Class
