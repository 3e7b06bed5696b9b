' Handles two grid actions on the form: running a named command against the focused row, and
' showing the grid's context menu. RunCommand reads the focused cell through
' ProtectedInstanceHolder026 with FormContext and matches the command text against a chain of
' resource strings to pick a PageScraper.CellStatus. It then passes the status and the formatted
' cell value to PageScraper.ShowImportDialog. OnPopupMenuShowing reads the same focused-cell
' value, under the same resource key, to apply permissions before it sets ExportBarItem and shows
' GridPopupMenu. Both methods hand their locals to ErrorReporter on failure and rethrow.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each test calls SharedHolder048.Compare with the command, one resource string and a flag
    ''' that is True when a stored integer is nonzero. A branch is taken when the result equals
    ''' another stored integer. The first matching branch wins, so order matters if two strings can
    ''' match the same input.
    ''' </summary>
    Private Sub RunCommand(e As String)
        Dim status As PageScraper.CellStatus
        Dim formTitle As String
        Try
            ' Runs before any matching, so the title comes from the row focused when the command
            ' runs, and a failure here reaches the Catch with status not yet set.
            formTitle = PhotoHolder080.Format(ProtectedInstanceHolder026.GetFocusedCellValue(FormContext, ResourceStrings2.GetString2(16747)))
            Dim r As String = e
            If SharedHolder048.Compare(r, ResourceStrings2.GetString2(195917), EmbeddedData.ReadInt32(90800) <> 0) = EmbeddedData.ReadInt32(90804) Then
                status = CType(EmbeddedData.ReadInt32(90808), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(195954), EmbeddedData.ReadInt32(90812) <> 0) = EmbeddedData.ReadInt32(90816) Then
                status = CType(EmbeddedData.ReadInt32(90820), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(195995), EmbeddedData.ReadInt32(90824) <> 0) = EmbeddedData.ReadInt32(90828) Then
                status = CType(EmbeddedData.ReadInt32(90832), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196038), EmbeddedData.ReadInt32(90836) <> 0) = EmbeddedData.ReadInt32(90840) Then
                status = CType(EmbeddedData.ReadInt32(90844), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196095), EmbeddedData.ReadInt32(90848) <> 0) = EmbeddedData.ReadInt32(90852) Then
                status = CType(EmbeddedData.ReadInt32(90856), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196144), EmbeddedData.ReadInt32(90860) <> 0) = EmbeddedData.ReadInt32(90864) Then
                status = CType(EmbeddedData.ReadInt32(90868), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196197), EmbeddedData.ReadInt32(90872) <> 0) = EmbeddedData.ReadInt32(90876) Then
                status = CType(EmbeddedData.ReadInt32(90880), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196254), EmbeddedData.ReadInt32(90884) <> 0) = EmbeddedData.ReadInt32(90888) Then
                status = CType(EmbeddedData.ReadInt32(90892), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196342), EmbeddedData.ReadInt32(90896) <> 0) = EmbeddedData.ReadInt32(90900) Then
                status = CType(EmbeddedData.ReadInt32(90904), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196432), EmbeddedData.ReadInt32(90908) <> 0) = EmbeddedData.ReadInt32(90912) Then
                status = CType(EmbeddedData.ReadInt32(90916), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196477), EmbeddedData.ReadInt32(90920) <> 0) = EmbeddedData.ReadInt32(90924) Then
                status = CType(EmbeddedData.ReadInt32(90928), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196528), EmbeddedData.ReadInt32(90932) <> 0) = EmbeddedData.ReadInt32(90936) Then
                status = CType(EmbeddedData.ReadInt32(90940), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196573), EmbeddedData.ReadInt32(90944) <> 0) = EmbeddedData.ReadInt32(90948) Then
                status = CType(EmbeddedData.ReadInt32(90952), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196612), EmbeddedData.ReadInt32(90956) <> 0) = EmbeddedData.ReadInt32(90960) Then
                status = CType(EmbeddedData.ReadInt32(90964), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196651), EmbeddedData.ReadInt32(90968) <> 0) = EmbeddedData.ReadInt32(90972) Then
                status = CType(EmbeddedData.ReadInt32(90976), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196692), EmbeddedData.ReadInt32(90980) <> 0) = EmbeddedData.ReadInt32(90984) Then
                status = CType(EmbeddedData.ReadInt32(90988), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(382998), EmbeddedData.ReadInt32(90992) <> 0) = EmbeddedData.ReadInt32(90996) Then
                status = CType(EmbeddedData.ReadInt32(91000), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196295), EmbeddedData.ReadInt32(91004) <> 0) = EmbeddedData.ReadInt32(91008) Then
                status = CType(EmbeddedData.ReadInt32(91012), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(196385), EmbeddedData.ReadInt32(91016) <> 0) = EmbeddedData.ReadInt32(91020) Then
                status = CType(EmbeddedData.ReadInt32(91024), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(195882), EmbeddedData.ReadInt32(91028) <> 0) = EmbeddedData.ReadInt32(91032) Then
                status = CType(EmbeddedData.ReadInt32(91036), PageScraper.CellStatus)
            ElseIf SharedHolder048.Compare(r, ResourceStrings2.GetString2(383800), EmbeddedData.ReadInt32(91040) <> 0) = EmbeddedData.ReadInt32(91044) Then
            ElseIf If(QuartzHolder.Check(e), 1, 0) = EmbeddedData.ReadInt32(91048) Then
                ' Reached only when no listed string matched and QuartzHolder.Check's result, as 1
                ' or 0, equals the stored value. After the message, execution still continues to
                ' ShowImportDialog.
                MessageBoxHelper.ShowMessage(NickelHolder.Concat(e, ResourceStrings2.GetString2(383835)), CType(EmbeddedData.ReadInt32(91052), MsgBoxStyle), SessionSettings.Value)
            End If
            ' Reached from every branch of the chain, including the one that only shows a message,
            ' unless an exception was thrown. The owner is resolved from this form, and the final
            ' flag is a stored integer tested for nonzero.
            PageScraper.ShowImportDialog(status, formTitle, InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(91056) <> 0)
        Catch ex As Exception
            ' Reports the command with whatever status and formTitle held at the point of failure;
            ' the bare Throw keeps the original stack trace.
            ErrorReporter.HandleItemClickError(ex, Me, e, status, formTitle)
            Throw
        End Try
    End Sub

#Region "Grid Events"
    Private Sub OnPopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Dim info As GridHitInfo
        Dim view As GridView
        Dim menuPosition As Point
        Try
            view = GridViewCastHelper.Cast(sender)
            info = SharedHolder31.GetHitInfo(view, SlotHolder052.GetPoint(e))
            If HitInfoTest.IsInRow(info) Then
                ' Reads the focused cell before FocusRow on the next line moves focus, so
                ' permissions come from the row focused before this click; swapping the two lines
                ' changes which row is used.
                Me.ApplyPermissions(InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetFocusedCellValue(FormContext, ResourceStrings2.GetString2(16747))))
                SlotHolder031.FocusRow(view, SharedInstanceHolder094.GetRowHandle(info))
                ' ExportContext.IsAllowed is called with stored button and icon kinds, and its
                ' result is passed with two stored BarItemVisibility values to
                ' SharedHolder051.Map; the converted result resets ExportBarItem's visibility each
                ' time the menu opens.
                SlotHolder075.Apply(ExportBarItem, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91060), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91064), ExportContext.IconKind)), CType(EmbeddedData.ReadInt32(91068), BarItemVisibility), CType(EmbeddedData.ReadInt32(91072), BarItemVisibility))), BarItemVisibility))
                menuPosition = SlotHolder052.GetPoint(e)
                ' The second offset is a stored step times
                ' MenuItemCounter.GetCount(GridPopupMenu), so the shift grows with the item count;
                ' a step of s with 5 items gives 5s.
                SharedInstanceHolder108.Offset(menuPosition, EmbeddedData.ReadInt32(91076), EmbeddedData.ReadInt32(91080) * MenuItemCounter.GetCount(GridPopupMenu))
                SharedInstanceHolder092.ShowPopup(GridPopupMenu, menuPosition)
            End If
        Catch ex As Exception
            ' view, info and menuPosition are passed only as far as they were set: Nothing for
            ' unset references and an empty Point if the failure came before the position was
            ' read.
            ErrorReporter.HandlePopupError(ex, Me, sender, e, info, view, menuPosition)
            Throw
        End Try
    End Sub
#End Region
End Class
