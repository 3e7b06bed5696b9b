Friend NotInheritable Class Kiln
    Public Shared Function Invoke(options As DevExpress.XtraBars.BarItemImageOptions) As Image
        Return options.Image
    End Function
End Class
