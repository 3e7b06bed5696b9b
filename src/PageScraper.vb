Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' Shared by every PageScraper; holds Date's default value until first assigned.
    ''' </summary>
    Private Shared _lastRefresh As Date

#Region "  --[ Metodos ]--  "
#Region "  --[ General ]--  "

#End Region
#End Region

End Class
