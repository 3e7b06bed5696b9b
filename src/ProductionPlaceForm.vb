' Shows the rows for one kind of record in a grid where users can add, edit and delete them, and
' writes each change to the main database connection. The constructor stores the kind and then
' loads the grid. When a row is committed, ValidateRow cleans and checks its value and then either
' inserts a new record or updates an existing one. Right-clicking a row focuses it before the menu
' opens, so the delete handler acts on that row.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Public NotInheritable Class ProductionPlaceForm
    ''' <summary>
    ''' Picks which rows are queried, goes into the insert text as an integer, and decides whether
    ''' the grid gets editing options.
    ''' </summary>
    Private kind As PageScraper.ResponseKind
    Public Sub New(ByVal kind As PageScraper.ResponseKind)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.kind = kind
        Me.LoadData()
    End Sub

    Private Sub LoadData()
        Dim table As Data.DataTable
        ' The query is a resource string followed by CInt(kind); a kind whose value is 3 appends
        ' "3".
        table = AppStartup.QueryTable(ResourceStrings2.GetString2(364670) & CInt(Me.kind), CommandKind.DbConnection.Main, "", 0)
        Me.MainGrid.DataSource = table
        ' Only Yaslandirma gets permission-based editing here; every other kind keeps the grid's
        ' designer settings.
        Select Case Me.kind
            Case PageScraper.ResponseKind.Yaslandirma
                If ExportContext.IsAllowed(ExportContext.ButtonKind.RiskAnalizi, ExportContext.IconKind.Ekle) Then
                    Me.GridView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
                End If
                Me.GridView.OptionsBehavior.Editable = ExportContext.IsAllowed(ExportContext.ButtonKind.RiskAnalizi, ExportContext.IconKind.Duzenle)
                Me.GridView.NewItemRowText = ResourceStrings2.GetString2(364781)
            Case Else
        End Select
    End Sub

    Private Sub GridView_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView.ValidateRow
        Dim DegerKontrol As String = ""
        Try
            ' A DBNull value becomes empty; otherwise a resource-defined substring is removed. If
            ' reading throws, the value stays empty and the row is rejected below.
            DegerKontrol = If(GridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20632)) Is DBNull.Value, "", CStr(GridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20632))).Replace(ResourceStrings2.GetString2(35428), ""))
        Catch ex As Exception
        End Try

        If DegerKontrol = "" Then
            e.ErrorText = ResourceStrings2.GetString2(364828)
            e.Valid = False
        Else
            ' The cleaned value is compared with the raw value of every visible row except the one
            ' being validated, and the first match rejects the row.
            For I = 0 To GridView.RowCount - 1
                Dim Handle As Integer = GridView.GetVisibleRowHandle(I)
                If DegerKontrol = CStr(GridView.GetRowCellValue(Handle, ResourceStrings2.GetString2(20632))) And
                    Handle <> e.RowHandle Then
                    e.Valid = False
                    e.ErrorText = DegerKontrol & ResourceStrings2.GetString2(364883)
                    Exit Sub
                End If
            Next

            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                ' Single quotes are doubled before the value goes into the command, and the parts
                ' are joined in this order: prefix, value, separator, kind, suffix.
                Dim insertParts As String() = {ResourceStrings2.GetString2(364940), DegerKontrol.Replace("'", "''"), ResourceStrings2.GetString2(62809), CStr(CInt(Me.kind)), ResourceStrings2.GetString2(43269)}

                Dim sonuc As Integer = AppStartup.ExecuteCommand(String.Concat(insertParts), CommandKind.DbConnection.Main, "", 0, "", Nothing, "", DefaultOptions.Value)
                ' A negative result means failure. Otherwise the result is stored in the new row's
                ' ID column so later edits and deletes can find the record.
                If sonuc < 0 Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), MsgBoxStyle.Critical, SessionSettings.Value)
                Else
                    GridView.SetRowCellValue(e.RowHandle, ResourceStrings2.GetString2(20649), sonuc)
                End If
            Else
                ' An existing row is updated by the ID held in the focused row.
                Dim ID As Integer = CInt(GridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)))
                Dim sonuc As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(365055) & DegerKontrol.Replace("'", "''") & ResourceStrings2.GetString2(40374) & ID, CommandKind.DbConnection.Main, "", 0, "", Nothing, "", DefaultOptions.Value)
                If sonuc < 0 Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), MsgBoxStyle.Critical, SessionSettings.Value)
                End If
            End If
        End If
    End Sub

    Private Sub GridView_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles GridView.PopupMenuShowing
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim Hit As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(e.Point)
        ' The menu opens only when the click lands on a row.
        If Hit.InRow Then
            View.FocusedRowHandle = Hit.RowHandle
            Me.GridContextMenu.Show(View.GridControl, e.Point)
        End If
    End Sub

    Private Sub DeleteRecordMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRecordMenuItem.Click
        Try
            ' If the ID can't be converted, the exception reaches the catch and shows the same
            ' error as a failed delete.
            Dim ID As Integer = CInt(GridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)))
            If MessageBoxHelper.ShowMessage(GridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20632)) & ResourceStrings2.GetString2(365140), MsgBoxStyle.YesNo, SessionSettings.Value) = MsgBoxResult.No Then
                Return
            End If

            Dim sonuc As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(365227) & ID, CommandKind.DbConnection.Main, "", 0, "", Nothing, "", DefaultOptions.Value)
            If sonuc < 0 Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(362517), MsgBoxStyle.Critical, SessionSettings.Value)
            Else
                ' The grid row is removed only after the command returns a non-negative result.
                GridView.DeleteRow(GridView.FocusedRowHandle)
            End If
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(362517), MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

End Class
