Friend NotInheritable Class InstanceHolder132
    Public Shared Sub Apply(format As Globalization.NumberFormatInfo, separator As String)
        format.NumberGroupSeparator = separator
    End Sub
End Class
