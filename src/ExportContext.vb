' The session's state (DocumentFormatEnum is its second name): who is signed in, what they may do, the shared connections.
Public Class ExportContext

    Public Enum ButtonKind
        Add
        Delete
        Edit
        NewControl
        NewWork
        Photo
        Record
        RiskAnalizi
        Save
        Task
        Tasks
        Users
    End Enum

    Public Enum IconKind
        Add
        Delete
        Document
        Duzenle
        Ekle
        List
        Print
        Production
        Roles
        Task
        Update
    End Enum

    Public Enum Choice
        None
    End Enum

    Public Enum Mode
        None
    End Enum

    Public Structure ImportOutcome
        Public Id, Code, RowIndex, DocumentNo, ayarlar_infomasg As Integer
        Public Amount, Tier1, Tier2, Tier3, Tier4 As Single
        Public Title, Notes, FileName As String
        Public Photo As Object
        Public Timestamp As Date
        Public KullanildiMi, PageLoaded As Boolean
    End Structure

    Public Structure ButtonBar
        Public IsActive, LoggedIn As Boolean
    End Structure

    Public Class SessionUser
        Public UserId, UserCode, Database, Schema As Integer
    End Class

    Public Class FirmInfo
        Public Id, GroupId As Integer
        Public Title As String
    End Class

    Public Class LicenseState
        Public IsExpired As Boolean
    End Class

    Public Class UserSettingsInfo
        Public UserName, Password As String
        Public LastSteelTime, LastSampleNoTime, LastReportTime, LastCoreTime, LastConcreteTime, LastBuildingTime As Date
        Public PeriodStart1, PeriodEnd1, PeriodStart2, PeriodEnd2, PeriodStart3, PeriodEnd3 As Date
    End Class

    Public Class LoginInfo
        Public UserName, Password, KullaniciKodu, FullName As String
        Public CompanyCode, CompanyKey, CompanyPassword, SubeKodu, AccountCode, Kod, Token, Mode As String
        Public Server, Sunucu, ServerAddress, ScreenLayout, AktifYil, AktifAy As String
        Public Port, IdleMinutes, RoleId, DepartmentId, BranchId As Integer
        Public EnableSsl, UseCredentials, EkBilgiZorunlu, Aktif As Boolean

        ' The sync code reads the stored user and password under these names too; ImportForm's save (ImportForm.SettingsAndSelection.vb) stores them as ErrorMessage and DatabaseName.
        Public Property KullaniciAdi As String
            Get
                Return UserName
            End Get
            Set(value As String)
                UserName = value
            End Set
        End Property

        Public Property Kullanici As String
            Get
                Return UserName
            End Get
            Set(value As String)
                UserName = value
            End Set
        End Property

        Public Property k01Kullanici As String
            Get
                Return UserName
            End Get
            Set(value As String)
                UserName = value
            End Set
        End Property

        Public Property ErrorMessage As String
            Get
                Return UserName
            End Get
            Set(value As String)
                UserName = value
            End Set
        End Property

        Public Property Sifre As String
            Get
                Return Password
            End Get
            Set(value As String)
                Password = value
            End Set
        End Property

        Public Property k02Sifre As String
            Get
                Return Password
            End Get
            Set(value As String)
                Password = value
            End Set
        End Property

        Public Property DatabaseName As String
            Get
                Return Password
            End Get
            Set(value As String)
                Password = value
            End Set
        End Property

        ' The company code that the sync service's firm calls take (SiteNoteSync.vb and SiteNoteSync.SyncUnsentPhotos.vb) under its other name.
        Public Property FirmaKodu As String
            Get
                Return CompanyCode
            End Get
            Set(value As String)
                CompanyCode = value
            End Set
        End Property
    End Class

    Public Class SessionCredentials
        Public LoginCredentials As New LoginInfo
        Public UserSettings As New UserSettingsInfo
        Public Firm As New FirmInfo
        Public State As New LicenseState
        Public Current As Object = New SessionUser
        Public Connection As CommandKind.DbConnection
        Public Permissions As String = ""
        Public UserName, Password, Database, WorkFolder, BasePath, DefaultFolder, DefaultDatabase, DefaultKey, CurrentKey As String
        Public FirmName, OrganizationName, LoginUser, LoginCode, HostName, ServerName, Code, DisplayText, Notice, Prefix As String
        Public ConfigValue, SettingValue, ConfirmText, SelectedAccount, CheckedList, ReportAccess, RecordId As String
        Public Kayit, Bilgi, Mail, Warning, Modul, Tumu, Primary, Secondary, Fallback, Saved, District, Detail, Area, [Error], DefaultMode, DefaultLevel As String
        Public AccountId, AccessLevel, Durum, Status, TestMode, MainHttpService, CurrentId As Integer
        Public IsActive, ServiceOn, moduserdate As Boolean
        Public ExpiryDate, ReferenceValue As Date
        Public LogoImage As Image
        Public Accounts As New Dictionary(Of String, String)
        Public Databases As New Dictionary(Of String, String)
        Public Entries As New Dictionary(Of String, String)
        Public ReadOnly Property GetFirmalar As New Dictionary(Of String, String)
        Public SicilNo As String

        ' PageScraper.ImportRecords sets the work folder; ReplaceFileInteractive and BuildFileStatus (PageScraper.CategoryFolders.vb) read it as FolderPath.
        Public Property FolderPath As String
            Get
                Return WorkFolder
            End Get
            Set(value As String)
                WorkFolder = value
            End Set
        End Property

        ' The signed-in user's id (LoginForm copies it) under its other names.
        Public Property UserId As Integer
            Get
                Return CType(Current, SessionUser).UserId
            End Get
            Set(value As Integer)
                CType(Current, SessionUser).UserId = value
            End Set
        End Property

        Public Property KullaniciId As Integer
            Get
                Return UserId
            End Get
            Set(value As Integer)
                UserId = value
            End Set
        End Property

        ' The firm's id under its other names.
        Public Property FirmaId As Integer
            Get
                Return Firm.Id
            End Get
            Set(value As Integer)
                Firm.Id = value
            End Set
        End Property

        Public Property Firma As Integer
            Get
                Return Firm.Id
            End Get
            Set(value As Integer)
                Firm.Id = value
            End Set
        End Property
    End Class

    Public Shared AuthCredentials As New SessionCredentials
    Public Shared ConnectionString As String = "Data Source=localhost;Integrated Security=True"
    Public Shared ConnectionTemplate As String = "Data Source=<server>;Initial Catalog=master;Integrated Security=True"
    Public Shared Baglanti As String = "Data Source=localhost;Initial Catalog=Yapi2018;Integrated Security=True"
    Public Shared DatabaseName, CurrentCode, DefaultConnection, EditorSettings, LoginPageUrl, ListPageUrl As String

    Public Shared Property Connection As String
        Get
            Return ConnectionString
        End Get
        Set(value As String)
            ConnectionString = value
        End Set
    End Property

    Public Shared Property AktifBaglanti As String
        Get
            Return ConnectionString
        End Get
        Set(value As String)
            ConnectionString = value
        End Set
    End Property

    Public Shared Function IsAllowed(button As ButtonKind, icon As IconKind) As Boolean
        Return Holds(CInt(button) & "." & CInt(icon))
    End Function

    Friend Shared Function Holds(entry As String) As Boolean
        Return Array.IndexOf(Split(AuthCredentials.Permissions, ";"), entry) >= 0
    End Function

    Public Shared Function ParseDate(text As String) As Date
        Return CDate(text)
    End Function

    Public Shared Function GetLicenseCode(activationCode As String) As String
        Return ""
    End Function

    Public Shared Function GetExpiryDate(activationCode As String) As Date
        Return Date.MinValue
    End Function

    Public Shared Function BuildImagePath(subFolder As String, fileName As String, inSubFolder As Boolean, folder As String) As String
        Return If(inSubFolder, IO.Path.Combine(folder, subFolder, fileName), IO.Path.Combine(folder, fileName))
    End Function

    Public Shared Function FindFilePath(subFolder As String, fileName As String, inSubFolder As Boolean, folder As String) As String
        Return BuildImagePath(subFolder, fileName, inSubFolder, folder)
    End Function

    Public Shared Function CheckFolder(folder As String) As Boolean
        Return IO.Directory.Exists(folder)
    End Function
End Class
