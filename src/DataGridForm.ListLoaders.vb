' Loads query results into the form's result grid, choosing what to load from the startup mode
' string held in _filterValue. ProcessStartupMode tests that string against three candidates in
' order and calls either LoadGridData, with a detailed or plain flag, or LoadSummaryData. A string
' matching none of them loads nothing. Both loaders follow one sequence: query a DataTable through
' AppStartup.QueryTable, hand it to ResultGrid, set a boolean option, pass a string to
' CanvasBounds for ResultView, then pass ResultGrid and a view to SharedHolder140.
Imports DevExpress.Utils
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraPrinting
Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These fields are declared WithEvents, so any handler with a Handles clause on one of them is
    ''' attached to whatever instance the field currently holds.
    ''' </summary>
    Friend WithEvents IdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents QuantityColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents AmountEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CreatedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SummaryGridView As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' The two branches differ only in the query string and in the embedded integers used for the
    ''' connection flag, the last query argument and the OptionsPanel boolean.
    ''' </summary>
    Private Sub LoadGridData(ByVal detailed As Boolean)
        Dim table As System.Data.DataTable

        Dim condition As Boolean = detailed
        If condition Then
            table = AppStartup.QueryTable(StringTable.GetString2(407230),
                                          CType(EmbeddedData.ReadInt32(102092), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(102096))
            InstanceHolder013.Invoke(ResultGrid, table)
            SharedHolder144.Invoke(OptionsPanel, EmbeddedData.ReadInt32(102100) <> 0)
        Else
            table = AppStartup.QueryTable(StringTable.GetString2(408122),
                                          CType(EmbeddedData.ReadInt32(102104), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(102108))
            InstanceHolder013.Invoke(ResultGrid, table)
            SharedHolder144.Invoke(OptionsPanel, EmbeddedData.ReadInt32(102112) <> 0)
        End If

        ' Only the detailed path calls AccessChecker on ResultView, and it does so after the table
        ' is already bound to ResultGrid.
        condition = detailed
        If condition Then
            AccessChecker.Apply(ResultView, StringTable.GetString2(356587),
             EmbeddedData.ReadInt32(102116) <> 0, StringTable.GetString2(409900), StringTable.GetString2(409909),
             EmbeddedData.ReadInt32(102120) <> 0, EmbeddedData.ReadInt32(102124) <> 0, SharedHolder142.Map())
        End If
        ' The CanvasBounds string comes from detailed and two string entries. Entry 2692 is also
        ' the one ProcessStartupMode passes to SlotHolder008 in its second branch.
        CanvasBounds.Invoke(ResultView, DefaultHolder55.Map(SharedHolder051.Map(detailed, StringTable.GetString2(1383), StringTable.GetString2(2692))))
        ' This loader pairs ResultGrid with ResultView, while LoadSummaryData pairs it with
        ' SummaryResultView.
        SharedHolder140.Invoke(ResultGrid, ResultView)
    End Sub
    ''' <summary>
    ''' This follows the same load sequence with its own query, but the boolean goes to one column
    ''' of ResultView, found by name, rather than to OptionsPanel.
    ''' </summary>
    Private Sub LoadSummaryData()
        Dim table As System.Data.DataTable
        table = AppStartup.QueryTable(StringTable.GetString2(410045),
                                      CType(EmbeddedData.ReadInt32(102128), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(102132))
        InstanceHolder013.Invoke(ResultGrid, table)
        SharedHolder144.Invoke(SharedHolder068.Invoke(ColumnCollectionGetter.Invoke(ResultView), StringTable.GetString2(20649)), EmbeddedData.ReadInt32(102136) <> 0)
        CanvasBounds.Invoke(ResultView, StringTable.GetString2(2841))
        SharedHolder140.Invoke(ResultGrid, SummaryResultView)
    End Sub
    ''' <summary>
    ''' Each test compares the SharedHolder048.Map result with an embedded integer. The first match
    ''' wins and the later tests are skipped.
    ''' </summary>
    Private Sub ProcessStartupMode()
        Dim mode As String = _filterValue
        Dim matched As Boolean = SharedHolder048.Map(mode, StringTable.GetString2(21693), EmbeddedData.ReadInt32(102140) <> 0) = EmbeddedData.ReadInt32(102144)

        If matched Then
            SlotHolder008.Invoke(Me, StringTable.GetString2(21633))
            LoadGridData(EmbeddedData.ReadInt32(102148) <> 0)
        Else


            matched = SharedHolder048.Map(mode, StringTable.GetString2(21704),
                            EmbeddedData.ReadInt32(102152) <> 0) = EmbeddedData.ReadInt32(102156)
            If matched Then
                SlotHolder008.Invoke(Me, StringTable.GetString2(2692))

                LoadGridData(EmbeddedData.ReadInt32(102160) <> 0)
            Else


                matched = SharedHolder048.Map(mode, StringTable.GetString2(21725),
                           EmbeddedData.ReadInt32(102164) <> 0) = EmbeddedData.ReadInt32(102168)
                ' Here SlotHolder008 runs after loading, while the two grid branches call it
                ' before LoadGridData. Its argument is the same entry LoadSummaryData passes to
                ' CanvasBounds.
                If matched Then
                    TextAssigner.Invoke(TitleEditor, StringTable.GetString2(410269))
                    LoadSummaryData()
                    SlotHolder008.Invoke(Me, StringTable.GetString2(2841))
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' The signature fits an EventHandler. It passes the GridAccessor result for ResultGrid to
    ''' SharedHolder044.
    ''' </summary>
    Private Sub OnGridRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        SharedHolder044.Invoke(GridAccessor.Invoke(ResultGrid))
    End Sub
End Class
