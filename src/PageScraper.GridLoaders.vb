' Loads database query results into DevExpress grid controls and opens an import dialog for a
' given status and path. Each loader builds a query text by nesting string helpers around the
' caller's id, runs it through AppStartup.QueryTable and binds the resulting DataTable to the
' grid, through InstanceHolder013 or, for the vertical grid, CameraHost. BuildGridSummary and
' ApplyGridAutoWidth do further work after binding. Every method passes a caught exception and its
' locals to an ExceptionReporter handler and then rethrows it, so callers still see the failure.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraVerticalGrid

Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' Fills a new Document with the path, MainForm's current firm name and the status as owner. It
    ''' gives the Document to ImportForm2 along with the status and flag, then shows the form
    ''' through DialogService against the owner window.
    ''' </summary>
    Public Shared Sub ShowImportDialog(ByVal status As CellStatus, ByVal path As String, ByVal owner As IWin32Window, Optional ByVal flag As Boolean = False)
        Dim doc As Document
        Dim form As ImportForm2
        Try
            doc = New Document()
            doc.Path = path
            doc.Title = MainForm._currentFirmName
            doc.Owner = status
            ' The Document's properties are all set before this constructor runs, so the form
            ' receives a fully populated Document.
            form = New ImportForm2(status, doc, flag)
            Dim answer As DialogResult = DialogService.Invoke(form, owner)
            ' Runs only after DialogService.Invoke has returned, and receives the same form
            ' instance that was shown.
            TypeHolder123.Invoke(form)
        Catch ex As Exception
            ' Locals not yet assigned reach the handler as Nothing. For example, if the Document
            ' constructor throws, both doc and form are Nothing here.
            ExceptionReporter.HandleDialogError(ex, status, path, owner, flag, doc, form)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Builds the query from a base fragment, a conditional part and a trailing fragment, then
    ''' binds the result to the grid.
    ''' </summary>
    Public Shared Function ExportGridData(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Boolean
        Dim table As DataTable
        Dim result As Boolean
        Try
            ' The comparison of id against a stored threshold goes to SharedHolder051.Map along
            ' with two alternatives: a fragment built from a prefix string and the id, and a fixed
            ' fragment. InstanceHolder162 wraps that with the base and trailing strings, and
            ' DefaultHolder55 maps the whole text. The connection comes from a stored integer cast
            ' to AccessFlags.DbConnection.
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(InstanceHolder162.Map(StringTable.GetString2(813676), SharedHolder051.Map(id > EmbeddedData.ReadInt32(212964), NickelHolder.Map(StringTable.GetString2(814174), InstanceHolder02.Map(id)), StringTable.GetString2(356112))), StringTable.GetString2(363107))), CType(EmbeddedData.ReadInt32(212968), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(212972))
            ' Binding happens only after QueryTable succeeds, so a failed query leaves the grid's
            ' data source unchanged.
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ' The same HandleItemClickError handler is shared by most loaders here. If QueryTable
            ' threw, table is still Nothing when it arrives.
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other loaders, id has no default and is not compared with a threshold.
    ''' TextFormatter places it between two fixed fragments every time. After binding, the method
    ''' configures columns on the grid's view.
    ''' </summary>
    Public Shared Function BuildGridSummary(ByVal grid As GridControl, ByVal id As Integer) As Object
        Dim table As DataTable
        Dim view As GridView
        Dim result As Object
        Try
            table = AppStartup.QueryTable(TextFormatter.Map(StringTable.GetString2(814191), InstanceHolder02.Map(id), StringTable.GetString2(814667)), CType(EmbeddedData.ReadInt32(212976), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(212980))
            InstanceHolder013.Invoke(grid, table)
            ' The view is fetched after binding: SlotHolder098 reads from the grid,
            ' SharedHolder137 selects by a stored index, and GridViewCastHelper turns the result
            ' into a GridView for the column calls below.
            view = GridViewCastHelper.Cast(SharedHolder137.Invoke(SlotHolder098.Invoke(grid), EmbeddedData.ReadInt32(212984)))
            ' Configures one named column on the view. Its boolean options come from stored
            ' integers, where a nonzero value means True, and it also takes RedoStacks.Map().
            AccessChecker.SetupColumn(view, StringTable.GetString2(420895), EmbeddedData.ReadInt32(212988) <> 0, StringTable.GetString2(815201), StringTable.GetString2(815226), EmbeddedData.ReadInt32(212992) <> 0, EmbeddedData.ReadInt32(212996) <> 0, RedoStacks.Map())
            ' Adds a column whose summary type, unbound column type and format type are all cast
            ' from stored integers. The same string entry is passed as both the fifth-from-last
            ' and the last argument.
            Dim firstAdded As Boolean = AccessChecker.AddColumn(view, StringTable.GetString2(341758), "", EmbeddedData.ReadInt32(213000) <> 0, EmbeddedData.ReadInt32(213004) <> 0, CType(EmbeddedData.ReadInt32(213008), DevExpress.Data.SummaryItemType), CType(EmbeddedData.ReadInt32(213012), DevExpress.Data.UnboundColumnType), EmbeddedData.ReadInt32(213016) <> 0, EmbeddedData.ReadInt32(213020) <> 0, CType(EmbeddedData.ReadInt32(213024), DevExpress.Utils.FormatType), StringTable.GetString2(109506), EmbeddedData.ReadInt32(213028) <> 0, StringTable.GetString2(109506))
            ' Adds a second column with the same argument layout as the first, but with its own
            ' name and its own stored settings.
            Dim secondAdded As Boolean = AccessChecker.AddColumn(view, StringTable.GetString2(341815), "", EmbeddedData.ReadInt32(213032) <> 0, EmbeddedData.ReadInt32(213036) <> 0, CType(EmbeddedData.ReadInt32(213040), DevExpress.Data.SummaryItemType), CType(EmbeddedData.ReadInt32(213044), DevExpress.Data.UnboundColumnType), EmbeddedData.ReadInt32(213048) <> 0, EmbeddedData.ReadInt32(213052) <> 0, CType(EmbeddedData.ReadInt32(213056), DevExpress.Utils.FormatType), StringTable.GetString2(109506), EmbeddedData.ReadInt32(213060) <> 0, StringTable.GetString2(109506))
            Return result
        Catch ex As Exception
            ' This handler also receives the view, which is Nothing if the failure happened before
            ' it was fetched.
            ExceptionReporter.HandleSummaryError(ex, grid, id, table, view, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Uses the same three-part query shape as ExportGridData and the same id prefix, with a
    ''' different base fragment and trailing fragment.
    ''' </summary>
    Public Shared Function LoadGridColumns(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(InstanceHolder162.Map(StringTable.GetString2(815261), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213064), NickelHolder.Map(StringTable.GetString2(814174), InstanceHolder02.Map(id)), StringTable.GetString2(356112))), StringTable.GetString2(340810))), CType(EmbeddedData.ReadInt32(213068), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213072))
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Only one InstanceHolder162 wrap is used here, so no trailing fragment is added. The
    ''' alternative to the id fragment is an empty string, and the id uses its own prefix string.
    ''' </summary>
    Public Shared Function LoadGridGroups(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(StringTable.GetString2(815366), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213080), NickelHolder.Map(StringTable.GetString2(815902), InstanceHolder02.Map(id)), ""))), CType(EmbeddedData.ReadInt32(213084), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213088))
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Has the single-wrap shape with no trailing fragment. It shares the id prefix and the fixed
    ''' alternative fragment with ExportGridData.
    ''' </summary>
    Public Shared Function LoadGridLookup(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(StringTable.GetString2(815931), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213092), NickelHolder.Map(StringTable.GetString2(814174), InstanceHolder02.Map(id)), StringTable.GetString2(356112)))), CType(EmbeddedData.ReadInt32(213096), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213100))
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Works like the single-wrap loaders but targets a VGridControl, so binding goes through
    ''' CameraHost instead of InstanceHolder013.
    ''' </summary>
    Public Shared Function LoadVerticalGridData(ByVal grid As VGridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(StringTable.GetString2(816056), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213104), NickelHolder.Map(StringTable.GetString2(814174), InstanceHolder02.Map(id)), StringTable.GetString2(356112)))), CType(EmbeddedData.ReadInt32(213108), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213112))
            CameraHost.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Single-wrap query whose id fragment uses a prefix string of its own. The fixed alternative
    ''' is the one most loaders share.
    ''' </summary>
    Public Shared Function LoadGridFilters(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(StringTable.GetString2(816139), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213116), NickelHolder.Map(StringTable.GetString2(371914), InstanceHolder02.Map(id)), StringTable.GetString2(356112)))), CType(EmbeddedData.ReadInt32(213120), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213124))
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Three-part query with its own id prefix. Its trailing fragment is the same string entry that
    ''' ApplyGridAutoWidth uses.
    ''' </summary>
    Public Shared Function LoadGridSorts(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(InstanceHolder162.Map(StringTable.GetString2(816367), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213128), NickelHolder.Map(StringTable.GetString2(816525), InstanceHolder02.Map(id)), StringTable.GetString2(356112))), StringTable.GetString2(472579))), CType(EmbeddedData.ReadInt32(213132), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213136))
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Loads and binds like LoadGridSorts but with a different base fragment, then sets the grid's
    ''' visibility from the loaded table.
    ''' </summary>
    Public Shared Function ApplyGridAutoWidth(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(InstanceHolder162.Map(StringTable.GetString2(816538), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213140), NickelHolder.Map(StringTable.GetString2(814174), InstanceHolder02.Map(id)), StringTable.GetString2(356112))), StringTable.GetString2(472579))), CType(EmbeddedData.ReadInt32(213144), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213148))
            InstanceHolder013.Invoke(grid, table)
            ' A value derived from the table through SharedInstanceHolder062 and PhotoHolder117 is
            ' compared with a stored threshold. Each branch passes its own stored flag to
            ' SetVisible, so those two stored values decide visibility above and below the
            ' threshold.
            If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) > EmbeddedData.ReadInt32(213152) Then
                ProtectedHolder125.SetVisible(grid, EmbeddedData.ReadInt32(213156) <> 0)
            Else
                ProtectedHolder125.SetVisible(grid, EmbeddedData.ReadInt32(213160) <> 0)
            End If
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Three-part query with the shared id prefix and a trailing fragment used only by this loader.
    ''' </summary>
    Public Shared Function LoadGridTotals(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(InstanceHolder162.Map(StringTable.GetString2(816655), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213164), NickelHolder.Map(StringTable.GetString2(814174), InstanceHolder02.Map(id)), StringTable.GetString2(356112))), StringTable.GetString2(816845))), CType(EmbeddedData.ReadInt32(213168), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213172))
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Three-part query whose id prefix and trailing fragment are both used only by this loader.
    ''' </summary>
    Public Shared Function LoadGridHeaders(ByVal grid As GridControl, Optional ByVal id As Integer = 0) As Object
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.Map(InstanceHolder162.Map(InstanceHolder162.Map(StringTable.GetString2(816880), SharedHolder051.Map(id > EmbeddedData.ReadInt32(213176), NickelHolder.Map(StringTable.GetString2(817114), InstanceHolder02.Map(id)), StringTable.GetString2(356112))), StringTable.GetString2(817135))), CType(EmbeddedData.ReadInt32(213180), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(213184))
            InstanceHolder013.Invoke(grid, table)
            Return result
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

End Class
