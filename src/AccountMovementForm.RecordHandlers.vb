' Loads query results into a grid and two search lookup editors, restores and saves the layout of
' islemHareketleriGridView, and sets its editing options and the access of three controls from
' permission checks when the form loads. LoadRecords is the central reload: it runs two queries,
' binds them together with the cached _recordsTable, and is called again after a refresh or a
' confirmed add dialog. _recordsTable is shared state: LoadRecords and OnValidateRecordRow read
' it, and OnAddMemberClick replaces it. Deleting runs a database command first and removes the
' focused grid row only when the command's result matches a stored value.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors.Repository

Partial Public NotInheritable Class AccountMovementForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend EndDateEdit As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' Its value, a query fragment and an empty string go to SharedHolder051.Map, whose result
    ''' becomes part of the first query's text in LoadRecords.
    ''' </summary>
    Friend FilterCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A search lookup repository item, not a grid, despite its name; LoadRecords and
    ''' OnAddMemberClick bind it to _recordsTable.
    ''' </summary>
    Friend GridControl2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    ''' <summary>
    ''' Bound to the second query's table in LoadRecords and to nothing else here.
    ''' </summary>
    Friend GridControl4 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend GridPopupMenu As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Its focused row supplies the values that validation and delete read, and its layout is
    ''' synced on load and on close.
    ''' </summary>
    Friend islemHareketleriGridView As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' GridView2, GridView4 and GridView5 are a button, a menu item and a button; only
    ''' OnFormLoadConfigureGrid sets whether they are visible or enabled.
    ''' </summary>
    Friend GridView2 As DevExpress.XtraEditors.SimpleButton
    Friend GridView4 As System.Windows.Forms.ToolStripMenuItem
    Friend GridView5 As DevExpress.XtraEditors.SimpleButton


    ''' <summary>
    ''' The records grid is rebound from _recordsTable, which is only refetched in
    ''' OnAddMemberClick, so a refresh here redraws the list as last fetched there.
    ''' </summary>
    Private Sub LoadRecords()
        Dim AraToplamTable As DataTable
        Dim DevirTable As DataTable

        ' The query text is built by combining a fixed part, the optional filter fragment and a
        ' range clause made from the start and end dates, then passed through
        ' DefaultHolder55.Prepare before AppStartup.QueryTable runs it.
        AraToplamTable = AppStartup.QueryTable(DefaultHolder55.Prepare(InstanceHolder162.Combine(InstanceHolder162.Combine(StringTable.GetString2(343332), SharedHolder051.Map(SharedHolder97.GetValue(FilterCheckEdit), StringTable.GetString2(343904), "")), AccessFlags.BuildRange(StringTable.GetString2(20593), PhotoHolder128.GetDate(StartDateEdit), PhotoHolder128.GetDate(EndDateEdit), EmbeddedData.ReadInt32(68156) <> 0, StringTable.GetString2(19945)))), CType(EmbeddedData.ReadInt32(68160), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(68164))
        InstanceHolder013.Bind(GridControl1, AraToplamTable)

        InstanceHolder453.Bind(GridControl2, _recordsTable)

        ColumnFormatSetter.Apply(GridControl2, StringTable.GetString2(20632))
        TargetHost.Apply(GridControl2, StringTable.GetString2(20649))

        'Devir Klavuzu
        DevirTable = AppStartup.QueryTable(StringTable.GetString2(343949), CType(EmbeddedData.ReadInt32(68168), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(68172))
        InstanceHolder453.Bind(GridControl4, DevirTable)
    End Sub

    ''' <summary>
    ''' A refresh repeats the whole of LoadRecords, so both queries run again.
    ''' </summary>
    Private Sub OnRefreshRequested(sender As Object, e As EventArgs)
        LoadRecords()
    End Sub

    Private Sub OnGridPopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        Dim hi As GridHitInfo, View As GridView
        View = GridViewCastHelper.Cast(sender)
        ' Hit testing uses the point from the event, so the menu opens only over the places that
        ' HitInfoTest.Check accepts.
        hi = SharedHolder31.CalcHitInfo(View, SlotHolder052.GetPoint(e))
        If HitInfoTest.Check(hi) Then
            ' The row under the pointer is focused before the menu opens, so menu actions that
            ' read the focused cell, such as delete, act on that row.
            SlotHolder031.SetFocusedRowHandle(View, SharedInstanceHolder094.GetRowHandle(hi))
            InstanceHolder372.ShowPopup(GridPopupMenu, BorderPens.GetGridControl(View), SlotHolder052.GetPoint(e))
        End If
    End Sub

    Private Sub OnFormClosingSaveLayout(sender As Object, e As FormClosingEventArgs)
        ' The same SyncLayout call as on load, keyed by the form's name, but with its own pair of
        ' flags.
        Dim Durum As Boolean = AccessChecker.SyncLayout(islemHareketleriGridView, SharedInstanceHolder040.GetName(Me), EmbeddedData.ReadInt32(68176) <> 0, EmbeddedData.ReadInt32(68180) <> 0)
    End Sub

    Private Sub OnFormLoadConfigureGrid(sender As Object, e As EventArgs)
        'Gridin Düzeni Yükleniyor
        Dim Durum As Boolean = AccessChecker.SyncLayout(islemHareketleriGridView, SharedInstanceHolder040.GetName(Me), EmbeddedData.ReadInt32(68184) <> 0, EmbeddedData.ReadInt32(68188) <> 0)

        PhotoHolder088.SetNewItemRowPosition(SharedHolder1112.GridOptionsViewGetterAlt(islemHareketleriGridView), CType(EmbeddedData.ReadInt32(68192), NewItemRowPosition))
        CellValueBinder.SetEditable(SlotHolder054.GetOptionsBehavior(islemHareketleriGridView), DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(68196), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(68200), DocumentFormatEnum.IconKind)))
        ' The new flag is whether the current flag, read as 1 or 0, equals a stored number, so
        ' that number decides whether the flag is kept or inverted.
        PhotoHolder034.SetFlag(SlotHolder054.GetOptionsBehavior(islemHareketleriGridView), If(InstanceHolder79.GetFlag(SlotHolder054.GetOptionsBehavior(islemHareketleriGridView)), 1, 0) = EmbeddedData.ReadInt32(68204))
        ProtectedHolder125.SetVisible(GridView2, DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(68208), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(68212), DocumentFormatEnum.IconKind)))
        SlotHolder013.SetEnabled(GridView4, DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(68216), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(68220), DocumentFormatEnum.IconKind)))
        ProtectedHolder125.SetVisible(GridView5, DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(68224), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(68228), DocumentFormatEnum.IconKind)))
    End Sub

    Private Sub OnValidateRecordRow(sender As Object, e As ValidateRowEventArgs)
        Dim KolonAdi As String
        ' The value passed to the check is the focused cell's value after Convert2, or a stored
        ' fallback number that Map chooses when comparing the cell text with the empty string
        ' gives a stored result.
        KolonAdi = GridRowValidator.ValidateRowAgainstTable(ObjectIdentityProvider.Resolve(sender), e, _recordsTable, InstanceHolder70.Convert2(SharedHolder051.Map(SharedHolder048.Compare(PhotoHolder080.GetText(ProtectedInstanceHolder026.GetFocusedCellValue(islemHareketleriGridView, StringTable.GetString2(16747))), "", EmbeddedData.ReadInt32(68232) <> 0) = EmbeddedData.ReadInt32(68236), CObj(EmbeddedData.ReadInt32(68240)), ObjectIdentityProvider.Resolve(ProtectedInstanceHolder026.GetFocusedCellValue(islemHareketleriGridView, StringTable.GetString2(16747))))))
        ' The comparison of the returned column name with the empty string is turned into 1 or 0
        ' and matched against a stored number; only on a match is the row marked with an error.
        If If(SharedHolder048.Compare(KolonAdi, "", EmbeddedData.ReadInt32(68244) <> 0) = EmbeddedData.ReadInt32(68248), 1, 0) = EmbeddedData.ReadInt32(68252) Then
            SharedHolder128.SetErrorText(e, KolonAdi)
            InstanceHolder303.SetValid(e, EmbeddedData.ReadInt32(68256) <> 0)
        End If
    End Sub

    Private Sub OnAddRecordClick(sender As Object, e As EventArgs)
        Dim dialog As EntryDialog
        dialog = New EntryDialog(EmbeddedData.ReadInt32(68260), EmbeddedData.ReadInt32(68264))
        Falcon.ShowModal(dialog)
        ' The result is read before Dispose, and the grids reload only for one stored result.
        If CInt(SharedHolder104.GetDialogResult(dialog)) = EmbeddedData.ReadInt32(68268) Then
            LoadRecords()
        End If
        dialog.Dispose()
    End Sub

    Private Sub OnAddMemberClick(sender As Object, e As EventArgs)
        Dim memberForm As DataEntryForm3
        memberForm = New DataEntryForm3(CType(EmbeddedData.ReadInt32(68272), DataEntryForm3.ActionChoice))
        Dim Sonuc As DialogResult = Falcon.ShowModal(memberForm)
        ' The form is disposed before the refetch, so the new table is read after the form has
        ' closed.
        memberForm.Dispose()
        ' The records table is refetched whatever the dialog returned.
        _recordsTable = PageScraper.GetTable("")
        ' Only the lookup editor is rebound here; GridControl1 keeps its old data until
        ' LoadRecords runs.
        InstanceHolder453.Bind(GridControl2, _recordsTable)
    End Sub

    Private Sub OnDeleteRecordClick(sender As Object, e As EventArgs)
        Dim Kod As Integer, Islem As Integer
        Dim Derleme As Exception
        Try
            ' Leaving here when the answer matches a stored number means no command runs and no
            ' row is removed.
            If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString2(344036), CType(EmbeddedData.ReadInt32(68276), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(68280) Then Exit Sub
            Kod = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetFocusedCellValue(islemHareketleriGridView, StringTable.GetString2(20649)))
            Islem = AppStartup.ExecuteCommand(NickelHolder.Join(StringTable.GetString2(344131), InstanceHolder02.ToText(Kod)), CType(EmbeddedData.ReadInt32(68284), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(68288), "", Nothing, "", DefaultOptions.Value)

            ' On success, the row is removed from the grid directly instead of running both
            ' queries again.
            If Islem = EmbeddedData.ReadInt32(68292) Then
                InstanceHolder183.DeleteRow(islemHareketleriGridView, RowHandleReader.GetFocusedRowHandle(islemHareketleriGridView))
            Else
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(56033), CType(EmbeddedData.ReadInt32(68296), MsgBoxStyle), SessionSettings.Value)
            End If

        Catch ex As Exception
            Derleme = ex
            ' Every exception in the confirm, command or removal steps ends here as a critical
            ' message and is not rethrown.
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

End Class
