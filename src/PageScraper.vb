Imports DevExpress.XtraGrid

Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' Shared by every PageScraper; holds Date's default value until first assigned.
    ''' </summary>
    Private Shared _lastRefresh As Date

#Region "  --[ Metodos ]--  "
#Region "  --[ General ]--  "
    ''' <summary>
    ''' Returns whatever GetFileTable builds for the filter string, unchanged. LoadDataTable and
    ''' cariTablo below make the same call, so a change to GetFileTable reaches all three names at
    ''' once.
    ''' </summary>
    Public Shared Function GetTable(ByVal filter As String) As DataTable
        Return GetFileTable(filter)
    End Function

    Public Shared Function LoadDataTable(ByVal filter As String) As DataTable
        Return GetFileTable(filter)
    End Function

    Public Shared Function cariTablo(ByVal filter As String) As DataTable
        Return GetFileTable(filter)
    End Function

    ''' <summary>
    ''' Forwards the grid and flag to BindListGrid and returns its result typed as Object.
    ''' SetupView, RefreshView, LoadGridState and ReloadListGrid are identical forwards, so callers
    ''' get the same behaviour whichever of the five names they use.
    ''' </summary>
    Public Shared Function SetupGrid(ByVal grid As GridControl, ByVal excludeDeleted As Boolean) As Object
        Return BindListGrid(grid, excludeDeleted)
    End Function

    Public Shared Function SetupView(ByVal grid As GridControl, ByVal excludeDeleted As Boolean) As Object
        Return BindListGrid(grid, excludeDeleted)
    End Function

    Public Shared Function RefreshView(ByVal grid As GridControl, ByVal excludeDeleted As Boolean) As Object
        Return BindListGrid(grid, excludeDeleted)
    End Function

    Public Shared Function LoadGridState(ByVal grid As GridControl, ByVal excludeDeleted As Boolean) As Object
        Return BindListGrid(grid, excludeDeleted)
    End Function

    Public Shared Function ReloadListGrid(ByVal grid As GridControl, ByVal excludeDeleted As Boolean) As Object
        Return BindListGrid(grid, excludeDeleted)
    End Function

    ''' <summary>
    ''' Passes the grid and both ids straight to BindFilteredGrid. LoadGridPage, LoadRecords and
    ''' LoadRecordsByMode repeat this exact call, with no reordering or checking of the ids.
    ''' </summary>
    Public Shared Function LoadGrid(ByVal grid As GridControl, ByVal id As Integer, ByVal secondId As Integer) As Object
        Return BindFilteredGrid(grid, id, secondId)
    End Function

    Public Shared Function LoadGridPage(ByVal grid As GridControl, ByVal id As Integer, ByVal secondId As Integer) As Object
        Return BindFilteredGrid(grid, id, secondId)
    End Function

    Public Shared Function LoadRecords(ByVal grid As GridControl, ByVal id As Integer, ByVal secondId As Integer) As Object
        Return BindFilteredGrid(grid, id, secondId)
    End Function

    Public Shared Function LoadRecordsByMode(ByVal grid As GridControl, ByVal id As Integer, ByVal secondId As Integer) As Object
        Return BindFilteredGrid(grid, id, secondId)
    End Function

    ''' <summary>
    ''' Never returns a page. Every call throws the NotSupportedException built by NotInSource, with
    ''' the signature text "ScrapePage(FilterDialog, String)" as the member name in its message.
    ''' </summary>
    Public Shared Function ScrapePage(ByVal dialog As FilterDialog, ByVal page As String) As String
        Throw NotInSource("ScrapePage(FilterDialog, String)")
    End Function

    ''' <summary>
    ''' Builds its NotSupportedException inline rather than through NotInSource, so its message
    ''' wording differs from the other throwing members in this region.
    ''' </summary>
    Private Shared Sub kytTakipBaslat(ByVal message As String)
        Throw New NotSupportedException("PageScraper.kytTakipBaslat: the record tracking that ScrapeContent starts here is not part of the program's source.")
    End Sub

    ''' <summary>
    ''' Like every member from here through SaveEntries, this body throws at once. The optional form
    ''' and filter defaults change nothing because the parameters are never read.
    ''' </summary>
    Public Shared Function ParsePermit(ByVal html As String, Optional ByVal form As ImportForm2 = Nothing) As BuildingPermit
        Throw NotInSource("ParsePermit")
    End Function

    Public Shared Function ParseSessions(ByVal html As String, Optional ByVal filter As String = "") As List(Of SessionInfo)
        Throw NotInSource("ParseSessions")
    End Function

    Public Shared Function SaveRecord(ByVal record As Context, Optional ByVal form As ImportForm2 = Nothing) As Boolean
        Throw NotInSource("SaveRecord")
    End Function

    Public Shared Function ProcessStatusPage(ByVal kind As CellStatus, ByVal html As String) As Boolean
        Throw NotInSource("ProcessStatusPage")
    End Function

    Public Shared Function CheckEntry(ByVal record As Context, Optional ByVal form As ImportForm2 = Nothing) As Context
        Throw NotInSource("CheckEntry")
    End Function

    ''' <summary>
    ''' SaveContacts and SaveEntries declare a Boolean result but, throwing first, never yield True
    ''' or False to a caller.
    ''' </summary>
    Public Shared Function SaveContacts(ByVal form As ImportForm2, ByVal contacts As List(Of ContactDetails)) As Boolean
        Throw NotInSource("SaveContacts")
    End Function

    Public Shared Function SaveEntries(ByVal form As ImportForm2, ByVal entries As List(Of PageEntry)) As Boolean
        Throw NotInSource("SaveEntries")
    End Function

    ''' <summary>
    ''' Creates the exception without throwing it. Callers write Throw NotInSource(...), so the
    ''' stack trace starts at the member that was called. The message is "PageScraper." followed by
    ''' the given member name.
    ''' </summary>
    Private Shared Function NotInSource(ByVal member As String) As NotSupportedException
        Return New NotSupportedException("PageScraper." & member & ": the portal page layout and SQL it works with are not part of the program's source.")
    End Function
#End Region
#End Region

End Class
