' Loads a two-level report into a DevExpress grid and runs access and dialog calls for the form's
' events. LoadData builds one SQL condition from the category choice, the two date editors, the
' active check box and the current credentials. It runs a header query and a detail query with
' that condition, puts both tables in one DataSet, links them by key columns and hands the header
' table and the relation name to MainGrid. The event handlers pass Session to AccessChecker or to
' an EditDialog. Every method reports a failure to ErrorReporter with its local state and then
' rethrows.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.DataAccess.Sql
Imports System.Drawing.Drawing2D

Partial Public NotInheritable Class ReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The WithEvents fields can be named in Handles clauses, as OpenMenuItem is below; the plain
    ''' Friend fields from GroupColumn down cannot.
    ''' </summary>
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CategoryComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TitleColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RecordGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AmountColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesEditor As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents ActiveCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend GroupColumn As DevExpress.XtraEditors.DateEdit
    Friend ValueColumn As DevExpress.XtraEditors.DateEdit
    Friend MainGrid As DevExpress.XtraGrid.GridControl
    Friend Session As DevExpress.XtraGrid.Views.Grid.GridView
    Friend OpenRecordMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Fills MainGrid from scratch, so it can be called again to reload after the category, dates
    ''' or check box change.
    ''' </summary>
    Private Sub LoadData()
        ' All locals start as Nothing and are declared outside the Try, so the Catch can pass them
        ' to ErrorReporter in whatever state they reached; a Nothing shows that step never ran.
        Dim reportSet As DataSet = Nothing
        Dim headerTable As DataTable = Nothing
        Dim detailTable As DataTable = Nothing
        Dim detailKeyColumn As DataColumn = Nothing
        Dim headerKeyColumn As DataColumn = Nothing
        Dim dateClause As String = Nothing
        Dim filterClause As String = Nothing
        Dim condition As String = Nothing
        Try
            ' Only category indexes 0 to 2 set dateClause. Any other index leaves it as Nothing
            ' when condition is built.
            Select Case LightHost.Invoke(Me.CategoryComboBox)
                Case 0
                    ' Index 0 builds the range from both date editors, GroupColumn and
                    ' ValueColumn.
                    dateClause = TextFormatter.Map(ResourceStrings2.GetString2(19842), CommandKind.BuildClause(ResourceStrings2.GetString2(19845), PhotoHolder128.Invoke(Me.GroupColumn), PhotoHolder128.Invoke(Me.ValueColumn), EmbeddedData.ReadInt32(95456) <> 0, ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(43269))
                Case 1
                    ' Index 1 takes its start value from Vortex.Map instead of GroupColumn and
                    ' reads a different EmbeddedData flag.
                    dateClause = TextFormatter.Map(ResourceStrings2.GetString2(19842), CommandKind.BuildClause(ResourceStrings2.GetString2(19845), Vortex.Map(ResourceStrings2.GetString2(19924)), PhotoHolder128.Invoke(Me.ValueColumn), EmbeddedData.ReadInt32(95460) <> 0, ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(19966))
                Case 2
                    ' Index 2 uses both editors like index 0, but with another flag and closing
                    ' text.
                    dateClause = TextFormatter.Map(ResourceStrings2.GetString2(19842), CommandKind.BuildClause(ResourceStrings2.GetString2(19845), PhotoHolder128.Invoke(Me.GroupColumn), PhotoHolder128.Invoke(Me.ValueColumn), EmbeddedData.ReadInt32(95464) <> 0, ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(393847))
            End Select
            ' The database name from ExportContext.AuthCredentials.Current is inserted twice and
            ' the schema once, so the filter follows the current login. ActiveCheckBox goes
            ' through SharedHolder051 with an empty string as its other choice.
            filterClause = DefaultHolder55.Map(InstanceHolder162.Map(InstanceHolder162.Map(NickelHolder.Map(NickelHolder.Map(NickelHolder.Map(NickelHolder.Map(NickelHolder.Map(ResourceStrings2.GetString2(393892), InstanceHolder02.Map(ExportContext.AuthCredentials.Current.Database)), ResourceStrings2.GetString2(393925)), InstanceHolder02.Map(ExportContext.AuthCredentials.Current.Database)), ResourceStrings2.GetString2(20058)), InstanceHolder02.Map(ExportContext.AuthCredentials.Current.Schema)), SharedHolder051.Map(SharedHolder97.Invoke(Me.ActiveCheckBox), ResourceStrings2.GetString2(393948), "")), ResourceStrings2.GetString2(43269)))
            ' Joins the date part and the filter part into the single condition used by both
            ' queries.
            condition = SharedHolder432.Map(ResourceStrings2.GetString2(19842), dateClause, filterClause, ResourceStrings2.GetString2(393969))
            reportSet = DataSetHolder.Map()
            ' The header and detail queries share one condition. This keeps the detail
            ' rows limited to the same set as the header rows.
            headerTable = AppStartup.QueryTable(TextFormatter.Map(ResourceStrings2.GetString2(394143), condition, ResourceStrings2.GetString2(395217)), CType(EmbeddedData.ReadInt32(95468), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(95472))
            ProtectedHolder132.Invoke(headerTable, ResourceStrings2.GetString2(131827))
            detailTable = AppStartup.QueryTable(TextFormatter.Map(ResourceStrings2.GetString2(395254), condition, ResourceStrings2.GetString2(43269)), CType(EmbeddedData.ReadInt32(95476), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(95480))
            ProtectedHolder132.Invoke(detailTable, ResourceStrings2.GetString2(393269))
            ' Both tables must be in the DataSet before their key columns are looked up below.
            InstanceHolder034.Invoke(InstanceSharedHolder118.Invoke(reportSet), headerTable)
            InstanceHolder034.Invoke(InstanceSharedHolder118.Invoke(reportSet), detailTable)
            ' The header key and the detail key are read by table name from the DataSet, not from
            ' the local table variables.
            headerKeyColumn = SharedInstanceHolder073.Invoke(DualInstanceHolder.Invoke(InstanceHolder05.Invoke(InstanceSharedHolder118.Invoke(reportSet), ResourceStrings2.GetString2(131827))), ResourceStrings2.GetString2(20649))
            detailKeyColumn = SharedInstanceHolder073.Invoke(DualInstanceHolder.Invoke(InstanceHolder05.Invoke(InstanceSharedHolder118.Invoke(reportSet), ResourceStrings2.GetString2(393269))), ResourceStrings2.GetString2(345888))
            Dim relation As DataRelation = ProtectedInstanceHolder051.Invoke(InstanceSharedHolder112.Invoke(reportSet), ResourceStrings2.GetString2(396062), headerKeyColumn, detailKeyColumn)
            ' Only the header table is given to MainGrid; detail rows are reached through the
            ' relation.
            InstanceHolder013.Invoke(Me.MainGrid, InstanceHolder05.Invoke(InstanceSharedHolder118.Invoke(reportSet), ResourceStrings2.GetString2(131827)))
            TypeHolder144.Invoke(Me.MainGrid)
            LevelHolder.Invoke(SlotHolder118.Invoke(ProtectedHolder86.Invoke(Me.MainGrid)), ResourceStrings2.GetString2(396062), Me.RecordGridView)
        Catch ex As Exception
            ErrorReporter.HandleDataError(ex, Me, reportSet, headerTable, detailTable, detailKeyColumn, headerKeyColumn, dateClause, filterClause, condition)
            ' A bare Throw keeps the original stack trace, so the caller still sees the failure
            ' after it has been reported.
            Throw
        End Try
    End Sub

    Private Sub OnFormClosing(sender As Object, e As FormClosingEventArgs)
        Try
            ' Closing reads its two flags from other EmbeddedData offsets than loading does, so
            ' the two calls can apply different settings.
            AccessChecker.ApplyPermissions(Me.Session, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(95484) <> 0, EmbeddedData.ReadInt32(95488) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs)
        Try
            ' The Boolean result is stored but not used afterwards.
            Dim bReturn As Boolean = AccessChecker.ApplyPermissions(Me.Session, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(95492) <> 0, EmbeddedData.ReadInt32(95496) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnFormShown(sender As Object, e As EventArgs)
        Try
            ' Passes an empty string as the second argument.
            Dim bReturn As Boolean = AccessChecker.RegisterForm(Me.Session, "")
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnOpenMenuClick(sender As Object, e As EventArgs) Handles OpenMenuItem.Click
        ' Declared outside the Try so the Catch can report the dialog; it is still Nothing if the
        ' constructor threw.
        Dim settingsDialog As EditDialog = Nothing
        Try
            settingsDialog = New EditDialog(Me.Session, PhotoHolder102.Invoke(Me.Session), "")
            ' The dialog result is stored but not acted on.
            Dim ref As DialogResult = Falcon.Invoke(settingsDialog)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, settingsDialog)
            Throw
        End Try
    End Sub

End Class
