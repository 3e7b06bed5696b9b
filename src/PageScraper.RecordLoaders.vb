' Loads database rows into a DevExpress GridControl through five shared functions that follow one
' pattern: build SQL text from fragments fetched by number from ResourceStrings2, run it with
' AppStartup.QueryTable, and hand the resulting DataTable to InstanceHolder013.FillGrid.
' Thresholds, flags and the connection choice come from EmbeddedData.ReadInt32 rather than
' literals. Two of the functions limit rows to one calendar month through
' CommandKind.BuildDateRange. Each failure is passed with the call's inputs to ErrorReporter and
' then rethrown.
Imports DevExpress.XtraGrid
Imports Microsoft.VisualBasic.CompilerServices

Partial Public NotInheritable Class PageScraper

    Public Shared Function LoadRecords(grid As GridControl, Optional recordId As Integer = 0) As Object
        ' Declared outside Try so the catch block can still report the table, which stays Nothing
        ' if the query itself failed.
        Dim table As DataTable = Nothing
        Try
            ' When recordId exceeds the stored threshold, a fragment followed by the id as decimal
            ' text is inserted; otherwise a fixed fragment is used. IIf evaluates both branches,
            ' so the concatenation with recordId runs either way. The stored integer is converted
            ' to a CommandKind.DbConnection value to choose the connection.
            table = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(817170) & IIf(recordId > EmbeddedData.ReadInt32(213188), ResourceStrings2.GetString2(814174) & recordId, ResourceStrings2.GetString2(356112)) & ResourceStrings2.GetString2(399213)), CType(EmbeddedData.ReadInt32(213192), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213196))
            InstanceHolder013.FillGrid(grid, table)
        Catch ex As Exception
            ' Inside a Function, its own name denotes the implicit return variable, so that value
            ' is what the reporter receives.
            ErrorReporter.HandleItemClickError(ex, grid, recordId, table, LoadRecords)
            ' A bare Throw rethrows the same exception and keeps its original stack trace for the
            ' caller.
            Throw
        End Try
    End Function

    Public Shared Function LoadRecordsAlternate(grid As GridControl, Optional recordId As Integer = 0) As Object
        Dim table As DataTable = Nothing
        Try
            ' Same shape as LoadRecords, but with different leading and trailing fragments and its
            ' own set of stored threshold and connection values.
            table = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(817396) & IIf(recordId > EmbeddedData.ReadInt32(213200), ResourceStrings2.GetString2(814174) & recordId, ResourceStrings2.GetString2(356112)) & ResourceStrings2.GetString2(817578)), CType(EmbeddedData.ReadInt32(213204), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213208))
            InstanceHolder013.FillGrid(grid, table)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, grid, recordId, table, LoadRecordsAlternate)
            Throw
        End Try
    End Function

    Public Shared Function LoadRecordsByDate(grid As GridControl, useFirstFilter As Boolean, Optional recordId As Integer = 0, Optional fromDate As Date = Nothing, Optional applyFilter As Boolean = False) As Object
        Dim table As DataTable = Nothing
        Dim filterSql As String = Nothing
        Try
            ' Starts empty so each later step can tell whether an earlier condition was already
            ' written.
            filterSql = ""
            If recordId > EmbeddedData.ReadInt32(213212) Then
                filterSql = ResourceStrings2.GetString2(814174) & recordId
            End If

            ' The Boolean is mapped to 1 or 0 and compared with a stored value, so which flag
            ' state adds a filter is set by that value.
            If If(applyFilter, 1, 0) = EmbeddedData.ReadInt32(213216) Then
                If useFirstFilter Then
                    ' CompareString returns 0 when filterSql equals the empty string. That result
                    ' is checked against stored values to decide whether a joining fragment goes
                    ' in front of the new condition.
                    filterSql &= IIf(If(Operators.CompareString(filterSql, "", EmbeddedData.ReadInt32(213220) <> 0) = EmbeddedData.ReadInt32(213224), 1, 0) = EmbeddedData.ReadInt32(213228), ResourceStrings2.GetString2(377290), "") & ResourceStrings2.GetString2(817609)
                Else
                    filterSql &= IIf(If(Operators.CompareString(filterSql, "", EmbeddedData.ReadInt32(213232) <> 0) = EmbeddedData.ReadInt32(213236), 1, 0) = EmbeddedData.ReadInt32(213240), ResourceStrings2.GetString2(377290), "") & ResourceStrings2.GetString2(817630)
                End If
            End If

            ' Only dates later than the one parsed from the fetched string add a month range; the
            ' default Nothing date is the earliest Date value.
            If Date.Compare(fromDate, CDate(ResourceStrings2.GetString2(19924))) > EmbeddedData.ReadInt32(213244) Then
                Dim prefix As String = filterSql
                Dim joiner As Object = IIf(If(Operators.CompareString(filterSql, "", EmbeddedData.ReadInt32(213248) <> 0) = EmbeddedData.ReadInt32(213252), 1, 0) = EmbeddedData.ReadInt32(213256), ResourceStrings2.GetString2(377290), "")
                Dim dateColumn As String = ResourceStrings2.GetString2(20593)
                ' The start day is a stored number, while the end day comes from DaysInMonth. For
                ' example, a February in a leap year gives day 29, so the range spans the month of
                ' fromDate.
                Dim startDate As New Date(fromDate.Year, fromDate.Month, EmbeddedData.ReadInt32(213260))
                Dim endDate As New Date(fromDate.Year, fromDate.Month, Date.DaysInMonth(fromDate.Year, fromDate.Month))
                filterSql = CStr(prefix & (joiner & CommandKind.BuildDateRange(dateColumn, startDate, endDate, EmbeddedData.ReadInt32(213264) <> 0, ResourceStrings2.GetString2(19945))))
            End If

            ' A leading fragment is prefixed only depending on whether any condition was
            ' collected.
            If If(Operators.CompareString(filterSql, "", EmbeddedData.ReadInt32(213268) <> 0) = EmbeddedData.ReadInt32(213272), 1, 0) = EmbeddedData.ReadInt32(213276) Then filterSql = ResourceStrings2.GetString2(817651) & filterSql

            table = AppStartup.QueryTable(ResourceStrings2.GetString2(817666) & filterSql & ResourceStrings2.GetString2(818042), CType(EmbeddedData.ReadInt32(213280), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213284))
            InstanceHolder013.FillGrid(grid, table)
        Catch ex As Exception
            ' filterSql is passed as built so far, showing how far assembly got before the
            ' failure.
            ErrorReporter.ReportError(ex, grid, useFirstFilter, recordId, fromDate, applyFilter, table, LoadRecordsByDate, filterSql)
            Throw
        End Try
    End Function

    Public Shared Function LoadRecordsExtra(grid As GridControl, Optional recordId As Integer = 0) As Object
        Dim table As DataTable = Nothing
        Try
            table = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(818083) & IIf(recordId > EmbeddedData.ReadInt32(213288), ResourceStrings2.GetString2(814174) & recordId, ResourceStrings2.GetString2(356112)) & ResourceStrings2.GetString2(363107)), CType(EmbeddedData.ReadInt32(213292), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213296))
            InstanceHolder013.FillGrid(grid, table)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, grid, recordId, table, LoadRecordsExtra)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The default whereClause is appended verbatim at the very end of the query, so a caller's
    ''' replacement must be valid SQL text for that position.
    ''' </summary>
    Public Shared Function LoadRecordsSince(grid As GridControl, sinceDate As Date, Optional whereClause As String = " Where S.Durum='Güncel'", Optional filter As String = "", Optional includeExtra As Boolean = False) As Object
        Dim table As DataTable = Nothing
        Dim sql As String = Nothing
        Try
            ' includeExtra inserts fragments at two separate points, so both parts of the query
            ' change together. The filter text is placed unescaped right after the first fragment.
            Dim selectPart As Object = ResourceStrings2.GetString2(818259) & filter & ResourceStrings2.GetString2(818274) & IIf(includeExtra, ResourceStrings2.GetString2(818692), "") & ResourceStrings2.GetString2(818707) & ResourceStrings2.GetString2(819073) & ResourceStrings2.GetString2(819150) & IIf(includeExtra, ResourceStrings2.GetString2(819362), "") & ResourceStrings2.GetString2(819379) & ResourceStrings2.GetString2(819400) & ResourceStrings2.GetString2(819495) & ResourceStrings2.GetString2(819663)
            Dim dateColumn As String = ResourceStrings2.GetString2(20593)
            Dim startDate As New Date(sinceDate.Year, sinceDate.Month, EmbeddedData.ReadInt32(213300))
            Dim endDate As New Date(sinceDate.Year, sinceDate.Month, Date.DaysInMonth(sinceDate.Year, sinceDate.Month))
            ' The month range for sinceDate sits between the select part and the trailing
            ' fragments, followed last by whereClause.
            sql = CStr(selectPart & CommandKind.BuildDateRange(dateColumn, startDate, endDate, EmbeddedData.ReadInt32(213304) <> 0, ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(361012) & ResourceStrings2.GetString2(819680) & ResourceStrings2.GetString2(819918) & ResourceStrings2.GetString2(819941) & whereClause)
            table = AppStartup.QueryTable(sql, CType(EmbeddedData.ReadInt32(213308), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213312))
            InstanceHolder013.FillGrid(grid, table)
        Catch ex As Exception
            ErrorReporter.ReportError(ex, grid, sinceDate, whereClause, filter, includeExtra, table, LoadRecordsSince, sql)
            Throw
        End Try
    End Function

End Class
