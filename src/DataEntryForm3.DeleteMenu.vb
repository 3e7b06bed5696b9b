Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Removes a record chosen from a grid's context menu. OnGridPopupMenuShowing focuses the
    ''' right-clicked row and writes the grid's name into the menu's Tag before showing either
    ''' OtherMenu or DeleteMenu. ConfirmAndApplyChanges later reads DeleteMenu.Tag to pick which
    ''' grid's focused row to act on, so the popup handler must run first. The first two grids run a
    ''' lookup query keyed by the focused row before running a command. The user grid calls
    ''' SiteNoteSync.DeleteCompanyUser first, and the command runs only if that returns True.
    ''' </summary>
    Private Sub ConfirmAndApplyChanges(sender As System.Object, e As System.EventArgs)
        If MsgBox(ResourceStrings2.GetString2(40474), CType(EmbeddedData.ReadInt32(8856), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(8860) Then Exit Sub

        ' Tag holds the name of the grid that opened the menu, so the branch follows whichever
        ' grid was right-clicked.
        Dim selectedView As Object = DeleteMenu.Tag
        If selectedView = FirstGridView.Name Then
            ' The focused row's cell value is concatenated straight into the query text.
            Dim tbCheck As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(40555) & FirstGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)), CType(EmbeddedData.ReadInt32(8868), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8872))

            ' If the lookup returns more rows than the stored threshold, only a message is shown
            ' and nothing is changed.
            If tbCheck.Rows.Count > EmbeddedData.ReadInt32(8876) Then
                MsgBox(ResourceStrings2.GetString2(40664), CType(EmbeddedData.ReadInt32(8880), MsgBoxStyle), SessionSettings.Value)
            Else
                Dim affected As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(40918) & FirstGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)), CType(EmbeddedData.ReadInt32(8884), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8888), "", Nothing, "", DefaultOptions.Value)
                ' If(...,1,0) turns the comparison into 1 or 0 and checks it against a stored
                ' value, so the grid row is removed only when that flag matches.
                If If(affected < EmbeddedData.ReadInt32(8892), 1, 0) = EmbeddedData.ReadInt32(8896) Then
                    MsgBox(ResourceStrings2.GetString2(41007), CType(EmbeddedData.ReadInt32(8900), MsgBoxStyle), SessionSettings.Value)
                    ' DeleteRow removes the row from the view only; the grid is not reloaded from
                    ' the database.
                    FirstGridView.DeleteRow(FirstGridView.FocusedRowHandle)
                End If
            End If
        ElseIf selectedView = SecondGridView.Name Then
            ' Same check-then-command flow as the first grid, with its own query texts.
            Dim tbCheck As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(41040) & SecondGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)), CType(EmbeddedData.ReadInt32(8908), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8912))

            If tbCheck.Rows.Count > EmbeddedData.ReadInt32(8916) Then
                MsgBox(ResourceStrings2.GetString2(41155), CType(EmbeddedData.ReadInt32(8920), MsgBoxStyle), SessionSettings.Value)
            Else
                Dim affected As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(41397) & SecondGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)), CType(EmbeddedData.ReadInt32(8924), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8928), "", Nothing, "", DefaultOptions.Value)
                If If(affected < EmbeddedData.ReadInt32(8932), 1, 0) = EmbeddedData.ReadInt32(8936) Then
                    MsgBox(ResourceStrings2.GetString2(41007), CType(EmbeddedData.ReadInt32(8940), MsgBoxStyle), SessionSettings.Value)
                    SecondGridView.DeleteRow(SecondGridView.FocusedRowHandle)
                End If
            End If
        ElseIf selectedView = UserGridView.Name Then
            ' CInt throws if the focused cell is empty or not numeric.
            Dim userId As Integer = CInt(UserGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(29907)))

            ' The external call runs before the database command, so a failed call leaves the
            ' local row and grid untouched.
            If SiteNoteSync.DeleteCompanyUser(userId) Then
                Dim affected As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(41490) & userId, CType(EmbeddedData.ReadInt32(8948), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8952), "", Nothing, "", DefaultOptions.Value)
                If If(affected < EmbeddedData.ReadInt32(8956), 1, 0) = EmbeddedData.ReadInt32(8960) Then
                    MsgBox(ResourceStrings2.GetString2(41007), CType(EmbeddedData.ReadInt32(8964), MsgBoxStyle), SessionSettings.Value)
                    UserGridView.DeleteRow(UserGridView.FocusedRowHandle)
                End If
            Else
                MsgBox(ResourceStrings2.GetString2(41597), CType(EmbeddedData.ReadInt32(8968), MsgBoxStyle), SessionSettings.Value)
            End If
        End If
    End Sub

    Private Sub OnGridPopupMenuShowing(sender As System.Object, e As PopupMenuShowingEventArgs)
        Dim view As GridView = DirectCast(sender, GridView)
        ' CalcHitInfo maps the click point to a grid element, so clicks on headers or empty space
        ' show no menu.
        Dim hitInfo As GridHitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            ' Focusing the clicked row makes GetFocusedRowCellValue in ConfirmAndApplyChanges read
            ' this row rather than the row that was focused before.
            view.FocusedRowHandle = hitInfo.RowHandle
            Dim viewName As String = view.Name
            ' OtherGridView gets its own menu, and every other grid shares DeleteMenu.
            If viewName = OtherGridView.Name Then
                OtherMenu.Tag = view.Name
                OtherMenu.Show(view.GridControl, e.Point)
            Else
                DeleteMenu.Tag = view.Name
                DeleteMenu.Show(view.GridControl, e.Point)
            End If
        End If
    End Sub

End Class
