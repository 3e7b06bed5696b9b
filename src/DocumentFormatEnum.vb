' Second name of the session state (ExportContext): the shared connection string under its other names, portal pages and steps.
Public Class DocumentFormatEnum
    Inherits ExportContext

    Public Enum PageStep
        None
    End Enum

    Public Enum DownloadOptions
        None
    End Enum

    Public Shared HomeUrl, LoginUrl, DefaultStatus, SettingsFile As String

    Public Shared Property FilterText As String
        Get
            Return ConnectionString
        End Get
        Set(value As String)
            ConnectionString = value
        End Set
    End Property

    Public Shared ReadOnly Property Primary As String
        Get
            Return ConnectionString
        End Get
    End Property

    Public Shared ReadOnly Property Standard As String
        Get
            Return ConnectionString
        End Get
    End Property
End Class
