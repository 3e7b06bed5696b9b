Friend NotInheritable Class ProtectedHolder139
    Public Shared Sub Apply(options As DevExpress.Utils.AppearanceOptions, value As Boolean)
        options.UseTextOptions = value
    End Sub
    Public Shared Sub Invoke(options As DevExpress.Utils.AppearanceOptions, value As Boolean)
        options.UseTextOptions = value
    End Sub
End Class
