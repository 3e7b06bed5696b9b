' Handles the context menu and double-click events of the form's grids. A popup request over a
' grid row focuses that row, sets the state of two bar items and shows gridContextMenu. Its New
' and Edit commands open an EditDialog on the main grid's active view. Menu items carry a format
' name in their Tag, which ApplyFormatByName turns into a PageScraper.CellStatus before opening
' the import dialog for a field read from that view. Double-clicks open editors: the detail view
' opens a rich-edit form built from master and detail values, and the main view opens a
' GridEditForm after an access check.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraDialogs
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands


Partial Public NotInheritable Class MainForm3
    Inherits XtraForm

    Private Sub OnPopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Dim gridHInfo As GridHitInfo
        Dim GV As GridView
        Dim relativePosition As Point
        Try
            ' Popups are suppressed entirely while CurrentState equals the stored state value, so
            ' nothing is focused and no menu is shown.
            If CInt(CurrentState) = EmbeddedData.ReadInt32(123092) Then
                Exit Sub
            End If

            GV = GridViewCastHelper.Cast(sender)
            ' Hit information is computed at the event's point. Only when HitInfoChecker accepts
            ' it does the handler go on; otherwise it does nothing.
            gridHInfo = SharedHolder31.CalcHitInfo(GV, SlotHolder052.GetPoint(e))

            If HitInfoChecker.Check(gridHInfo) Then
                ' Permissions are applied from a text value read from the view before any item
                ' state is set, so the items below are adjusted afterwards.
                Me.ApplyPermissions(DefaultHolder55.ToText(ProtectedInstanceHolder026.GetValue(GV, ResourceStrings2.GetString2(60493))))
                ' The row under the pointer gets focus so commands that read the focused row
                ' act on the clicked row.
                SlotHolder031.SetFocusedRowHandle(GV, SharedInstanceHolder094.GetRowHandle(gridHInfo))

                ' The primary item's state comes straight from ExportContext.IsAllowed for one
                ' button kind and icon kind.
                SlotHolder013.SetState(primaryBarItem, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123096), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123100), ExportContext.IconKind)))
                ' For the secondary item, a similar IsAllowed check is mapped onto one of two
                ' BarItemVisibility values, so a single boolean picks the item's visibility.
                SlotHolder075.Apply(secondaryBarItem, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123104), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123108), ExportContext.IconKind)), CType(EmbeddedData.ReadInt32(123112), BarItemVisibility), CType(EmbeddedData.ReadInt32(123116), BarItemVisibility))), BarItemVisibility))

                relativePosition = SlotHolder052.GetPoint(e)
                ' The show point is shifted by a fixed horizontal amount and by a vertical amount
                ' that grows with the number of items in gridContextMenu. For example, with a
                ' per-item step of k and 5 items, the menu moves 5k vertically.
                SharedInstanceHolder108.Offset(relativePosition, EmbeddedData.ReadInt32(123120), EmbeddedData.ReadInt32(123124) * ItemCounter.Count(gridContextMenu))

                ' The menu is shown only after focus and item states are set, so it opens already
                ' matching the clicked row.
                SharedInstanceHolder092.Show(gridContextMenu, relativePosition)
            End If
        Catch exp As Exception
        End Try
    End Sub

    Private Sub OnNewClick(sender As Object, e As EventArgs)
        Dim frm As EditDialog
        Dim GV As GridView = GridViewCastHelper.Cast(FilterChains.GetView(mainGrid))
        SharedInstanceHolder035.Hide(gridContextMenu)
        ' A new entry gets the active view, a value read from it, and an empty label. OnEditClick
        ' instead passes Nothing and SelectedLabel.
        frm = New EditDialog(GV, PhotoHolder102.GetValue(GV), "")
        DialogService.ShowDialog(frm, Me)
        ' The dialog is shown through DialogService and disposed as soon as that call returns;
        ' each click builds a fresh instance.
        frm.Dispose()

    End Sub
    Private Sub OnEditClick(sender As Object, e As EventArgs)
        Dim frm As EditDialog
        Dim GV As GridView
        Try
            GV = GridViewCastHelper.Cast(FilterChains.GetView(mainGrid))
            SharedInstanceHolder035.Hide(gridContextMenu)
            ' Editing identifies the entry through SelectedLabel rather than through a value taken
            ' from the view.
            frm = New EditDialog(GV, Nothing, SelectedLabel)
            Dim res As DialogResult = DialogService.ShowDialog(frm, Me)
            frm.Dispose()
        Catch ex As Exception
            ' Any failure while building or showing the dialog is reported to the user instead of
            ' escaping the click event.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub OnMenuItemClick(sender As Object, e As EventArgs)
        Dim mi As ToolStripMenuItem = ToolStripMenuItemCaster.TryCast(sender)
        ' The menu item's Tag holds the format name; it is converted to text and dispatched by
        ' name.
        ApplyFormatByName(DefaultHolder55.ToText(PhotoHolder031.GetTag(mi)))
    End Sub

    Private Sub ApplyFormatByName(formatName As String)
        Dim status As PageScraper.CellStatus
        Dim GV As GridView = GridViewCastHelper.Cast(FilterChains.GetView(mainGrid))

        ' The field passed to the import dialog is read from the main grid's active view before
        ' matching. It is the same whichever name matches.
        Dim field As String = PhotoHolder080.ToText(ProtectedInstanceHolder026.GetValue(GV, ResourceStrings2.GetString2(16747)))

        Dim s As String = formatName
        ' Names are tested in order against resource strings. The first one whose comparison
        ' result equals its stored match value selects the CellStatus, and later branches are
        ' skipped. A name listed twice can only ever reach its first branch.
        If SharedHolder048.Compare(s, ResourceStrings2.GetString2(195917), EmbeddedData.ReadInt32(123128) <> 0) = EmbeddedData.ReadInt32(123132) Then
            status = CType(EmbeddedData.ReadInt32(123136), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(195954), EmbeddedData.ReadInt32(123140) <> 0) = EmbeddedData.ReadInt32(123144) Then
            status = CType(EmbeddedData.ReadInt32(123148), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(195995), EmbeddedData.ReadInt32(123152) <> 0) = EmbeddedData.ReadInt32(123156) Then
            status = CType(EmbeddedData.ReadInt32(123160), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196038), EmbeddedData.ReadInt32(123164) <> 0) = EmbeddedData.ReadInt32(123168) Then
            status = CType(EmbeddedData.ReadInt32(123172), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196095), EmbeddedData.ReadInt32(123176) <> 0) = EmbeddedData.ReadInt32(123180) Then
            status = CType(EmbeddedData.ReadInt32(123184), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196144), EmbeddedData.ReadInt32(123188) <> 0) = EmbeddedData.ReadInt32(123192) Then
            status = CType(EmbeddedData.ReadInt32(123196), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196197), EmbeddedData.ReadInt32(123200) <> 0) = EmbeddedData.ReadInt32(123204) Then
            status = CType(EmbeddedData.ReadInt32(123208), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196254), EmbeddedData.ReadInt32(123212) <> 0) = EmbeddedData.ReadInt32(123216) Then
            status = CType(EmbeddedData.ReadInt32(123220), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196342), EmbeddedData.ReadInt32(123224) <> 0) = EmbeddedData.ReadInt32(123228) Then
            status = CType(EmbeddedData.ReadInt32(123232), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196432), EmbeddedData.ReadInt32(123236) <> 0) = EmbeddedData.ReadInt32(123240) Then
            status = CType(EmbeddedData.ReadInt32(123244), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196477), EmbeddedData.ReadInt32(123248) <> 0) = EmbeddedData.ReadInt32(123252) Then
            status = CType(EmbeddedData.ReadInt32(123256), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196528), EmbeddedData.ReadInt32(123260) <> 0) = EmbeddedData.ReadInt32(123264) Then
            status = CType(EmbeddedData.ReadInt32(123268), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196573), EmbeddedData.ReadInt32(123272) <> 0) = EmbeddedData.ReadInt32(123276) Then
            status = CType(EmbeddedData.ReadInt32(123280), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196612), EmbeddedData.ReadInt32(123284) <> 0) = EmbeddedData.ReadInt32(123288) Then
            status = CType(EmbeddedData.ReadInt32(123292), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196651), EmbeddedData.ReadInt32(123296) <> 0) = EmbeddedData.ReadInt32(123300) Then
            status = CType(EmbeddedData.ReadInt32(123304), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196692), EmbeddedData.ReadInt32(123308) <> 0) = EmbeddedData.ReadInt32(123312) Then
            status = CType(EmbeddedData.ReadInt32(123316), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(382998), EmbeddedData.ReadInt32(123320) <> 0) = EmbeddedData.ReadInt32(123324) Then
            status = CType(EmbeddedData.ReadInt32(123328), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196295), EmbeddedData.ReadInt32(123332) <> 0) = EmbeddedData.ReadInt32(123336) Then
            status = CType(EmbeddedData.ReadInt32(123340), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(196385), EmbeddedData.ReadInt32(123344) <> 0) = EmbeddedData.ReadInt32(123348) Then
            status = CType(EmbeddedData.ReadInt32(123352), PageScraper.CellStatus)
        ElseIf SharedHolder048.Compare(s, ResourceStrings2.GetString2(195882), EmbeddedData.ReadInt32(123356) <> 0) = EmbeddedData.ReadInt32(123360) Then
            status = CType(EmbeddedData.ReadInt32(123364), PageScraper.CellStatus)
        End If

        ' The chosen status, the field and this form's owner are handed to the import dialog,
        ' together with a stored flag.
        PageScraper.ShowImportDialog(status, field, InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(123368) <> 0)

    End Sub

    Private Sub OnDetailViewDoubleClick(sender As Object, e As EventArgs)
        ' The rich-edit form is built from one value of the master view and one of the detail
        ' view. It also gets a fixed mode, text, number, flags and the shared default options.
        Dim f = New RichEditRibbonForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(masterGridView, ResourceStrings2.GetString2(20649))), CType(EmbeddedData.ReadInt32(123372), RichEditRibbonForm.DocumentMode), InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(detailGridView, ResourceStrings2.GetString2(16747))), ResourceStrings2.GetString2(196778), EmbeddedData.ReadInt32(123376), EmbeddedData.ReadInt32(123380) <> 0, "", EmbeddedData.ReadInt32(123384) <> 0, DefaultOptions.Instance)
        SharedHolder107.Show(f)
    End Sub
    Private Sub OnMainViewDoubleClick(sender As Object, e As EventArgs)
        Dim frm As GridEditForm
        Dim GV As GridView
        Try
            GV = GridViewCastHelper.Cast(sender)

            ' The check uses the current session's user name and a value looked up from the view's
            ' field value. A True result ends the handler before any form is created.
            If AccessChecker.HasAccess(AppData.Session.Current.UserName, DefaultHolder55.ToText(InstanceHolder162.GetValue(ProtectedInstanceHolder026.GetValue(GV, ResourceStrings2.GetString2(16747)), ResourceStrings2.GetString2(21956))), ResourceStrings2.GetString2(22003), EmbeddedData.ReadInt32(123388) <> 0) Then Exit Sub

            frm = New GridEditForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(GV, ResourceStrings2.GetString2(16747))))
            ' The form is given this form's MDI parent, so it opens as a sibling child window in
            ' the same container.
            ZoomLevels.SetMdiParent(frm, TypeHolder53.GetMdiParent(Me))
            SharedHolder107.Show(frm)
        Catch ex As Exception
            ' Errors from the access check or from form creation surface as a critical message box
            ' instead of escaping the event.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
