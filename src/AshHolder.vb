Friend NotInheritable Class AshHolder
    Public Shared Sub Apply(thread As Threading.Thread, culture As Globalization.CultureInfo)
        thread.CurrentCulture = culture
    End Sub
End Class
