Friend NotInheritable Class Hollow
    Public Shared Sub Apply(thread As Threading.Thread, culture As Globalization.CultureInfo)
        thread.CurrentUICulture = culture
    End Sub
End Class
