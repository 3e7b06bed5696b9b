Friend NotInheritable Class WebhookTargets
    Friend Shared Function Apply(culture As System.Globalization.CultureInfo) As System.Globalization.NumberFormatInfo
        Return culture.NumberFormat
    End Function
End Class
