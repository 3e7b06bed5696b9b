Friend NotInheritable Class ImportHost
    Public Shared Sub Apply(options As DevExpress.Utils.AppearanceOptions, value As Boolean)
        options.UseBackColor = value
    End Sub
    Public Shared Sub Invoke(options As DevExpress.Utils.AppearanceOptions, value As Boolean)
        options.UseBackColor = value
    End Sub
End Class
