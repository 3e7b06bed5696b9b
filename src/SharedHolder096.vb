Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder096
    Friend Shared Sub Invoke(options As SimpleButtonImageOptions, image As Image)
        options.Image = image
    End Sub
End Class
