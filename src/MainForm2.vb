' Defines a form that shows records for the current month in a grid and keeps a text log.
' RefreshGridData computes a date range from the current date and day numbers read from embedded
' data. It turns that range into a query filter and passes the query to
' PageScraper.LoadRecordsSince, which fills MainGrid. It then applies further setup to
' DetailGroupGrid. AppendLogEntry adds lines to the log memo.
Partial Public NotInheritable Class MainForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These controls are declared WithEvents so Handles clauses can bind to them, but
    ''' SplashManager and MenuSeparator are not, so no Handles clause can use their events.
    ''' </summary>
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SearchEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents AutoHidePanel As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend SplashManager As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend MenuSeparator As ToolStripSeparator
    Friend WithEvents CommandMenuItem As ToolStripMenuItem
    Friend WithEvents IdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TitleColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CreatedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UpdatedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CategoryColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEditor As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ThumbnailColumn As DevExpress.XtraGrid.Columns.GridColumn

    Private Sub RefreshGridData()
        Dim baseQuery As String
        Dim currentDate As Date
        Dim periodFilter As String
        Dim periodStart As Date
        Dim periodEnd As Date
        currentDate = Date.Now
        Dim recordType As String = ResourceStrings2.GetString2(20593)
        ' The start day comes from embedded data. New Date throws ArgumentOutOfRangeException if
        ' that day is past the month's length, such as day 31 in April.
        periodStart = New Date(currentDate.Year, currentDate.Month, EmbeddedData.ReadInt32(134040))
        Dim rangeStart As Date = periodStart
        ' The end is the month's last day. For example, in February 2024 DaysInMonth returns 29,
        ' so the end is Feb 29.
        periodEnd = New Date(currentDate.Year, currentDate.Month, Date.DaysInMonth(currentDate.Year, currentDate.Month))
        ' Each boolean argument is True when its embedded value is nonzero.
        periodFilter = AccessFlags.BuildPeriodFilter(recordType, rangeStart, periodEnd, EmbeddedData.ReadInt32(134044) <> 0, ResourceStrings2.GetString2(19945))
        baseQuery = ResourceStrings2.GetString2(473894) & periodFilter & ResourceStrings2.GetString2(43269)
        Dim grid As DevExpress.XtraGrid.GridControl = MainGrid
        periodEnd = New Date(currentDate.Year, currentDate.Month, EmbeddedData.ReadInt32(134048))
        ' periodEnd was reassigned on the previous line to another day of the month, and it is
        ' that date that goes in here. The same periodFilter appears twice in the query string.
        PageScraper.LoadRecordsSince(grid, periodEnd, baseQuery & ResourceStrings2.GetString2(392712) & periodFilter & ResourceStrings2.GetString2(474096), ResourceStrings2.GetString2(474278), EmbeddedData.ReadInt32(134052) <> 0)
        SharedHolder53.Apply(DetailGroupGrid, ResourceStrings2.GetString2(473544))
    End Sub

    Friend Sub AppendLogEntry(text As String)
        ' Each entry ends with CRLF. The whole memo text is rebuilt on every call, so each append
        ' costs more as the log grows.
        _logMemo.Text &= text & vbCrLf
    End Sub

    Friend Sub PopulateEditor()
        Throw New NotSupportedException("MainForm2.PopulateEditor: its body is not part of the program's source, which shows only its callers.")
    End Sub

    Friend Sub HandleLookupChange(recordId As Integer, data As String)
        Throw New NotSupportedException("MainForm2.HandleLookupChange: its body is not part of the program's source, which shows only its callers (BrowserBridge's tab events).")
    End Sub

    Private Sub ApplyDockingState()
        Throw New NotSupportedException("MainForm2.ApplyDockingState: its body is not part of the program's source, which shows only its caller (the form's closing) and not which docking state it applies.")
    End Sub

End Class
