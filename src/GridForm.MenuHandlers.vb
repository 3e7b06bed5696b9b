' Event handlers for the main grid's context menu and its actions, all working on MainGridView.
' The popup handler tests what lies under the event point. If HitInfoTest.Check accepts it, the
' handler hands that hit's row handle to SlotHolder031.SetRow and then shows GridPopupMenu, so a
' row has been set before any menu item runs. The open handlers read cells by field name, with no
' row handle, and show forms as MDI children of this form's MDI parent. The other handlers switch
' DetailPanel between two heights, write fixed values into a set of columns, or fill one column in
' a range of rows.
Partial Public NotInheritable Class GridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnGridPopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView

        view = GridViewCastHelper.Cast(sender)

        hitInfo = SharedHolder31.GetHitInfo(view, SlotHolder052.GetPoint(e))

        ' A hit that HitInfoTest.Check rejects gets no row change and no menu from this handler.
        If HitInfoTest.Check(hitInfo) Then
            SlotHolder031.SetRow(view, SharedInstanceHolder094.GetRowHandle(hitInfo))

            ' The same event point is used for the hit test and for placing the menu.
            InstanceHolder372.ShowMenu(GridPopupMenu, BorderPens.GetControl(view), SlotHolder052.GetPoint(e))
        End If
    End Sub

    Private Sub OpenSelectedItem(ByVal sender As Object, ByVal e As EventArgs)
        Dim detailForm As MainForm4
        Dim itemId As Integer
        Try
            Dim cellText As String = PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(Me.MainGridView, StringTable.GetString(60493)))
            ' MainForm4 opens only when the comparison result differs from the integer stored at
            ' 24772; any other result leaves the handler with nothing shown.
            If SharedHolder048.Compare(cellText, StringTable.GetString(123029), EmbeddedData.ReadInt32(24768) <> 0) <> EmbeddedData.ReadInt32(24772) Then
                ' A cell value that InstanceHolder70.Convert2 cannot turn into an id throws here
                ' and lands in the Catch below, before any form is created.
                itemId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(Me.MainGridView, StringTable.GetString(20649)))

                detailForm = New MainForm4(itemId)
                ZoomLevels.SetMdiParent(detailForm, TypeHolder53.GetMdiParent(Me))
                SharedHolder107.Show(detailForm)
            End If
        Catch ex As Exception
            ' Every exception from reading, converting or showing is reported to the user rather
            ' than rethrown.
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    ''' <summary>
    ''' There is no Try block here, so an exception from the access check, the conversion or the
    ''' form's constructor reaches the caller instead of a message box.
    ''' </summary>
    Private Sub OpenDetailsView(ByVal sender As Object, ByVal e As EventArgs)
        Dim editForm As GridEditForm
        ' The access key is the cell value joined with a fixed string and turned into text; the
        ' same cell is read again on the next line for the edit form's id.
        If Not AccessChecker.HasAccess(SessionContext.Current.CurrentUser.UserId, DefaultHolder55.AsText(InstanceHolder162.Concat(ProtectedInstanceHolder026.GetCellValue(Me.MainGridView, StringTable.GetString(16747)), StringTable.GetString(21956))), StringTable.GetString(22003), EmbeddedData.ReadInt32(24776) <> 0) Then
            editForm = New GridEditForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(Me.MainGridView, StringTable.GetString(16747))))
            ZoomLevels.SetMdiParent(editForm, TypeHolder53.GetMdiParent(Me))
            SharedHolder107.Show(editForm)
        End If
    End Sub

    Private Sub ToggleDetailPanel(ByVal sender As Object, ByVal e As EventArgs)
        ' Two states are keyed on the button's current caption. When the comparison matches, the
        ' panel takes one height and the caption changes; otherwise the caption is set back to the
        ' compared text, so each click alternates the two states.
        If SharedHolder048.Compare(ProtectedInstanceHolder071.GetText(Me.ToggleVisibilityButton), StringTable.GetString(109652), EmbeddedData.ReadInt32(24780) <> 0) = EmbeddedData.ReadInt32(24784) Then
            SingletonHolder29.SetHeight(Me.DetailPanel, EmbeddedData.ReadInt32(24788))

            SharedHolder53.SetText(Me.ToggleVisibilityButton, StringTable.GetString(123070))
        Else
            SingletonHolder29.SetHeight(Me.DetailPanel, EmbeddedData.ReadInt32(24792))

            SharedHolder53.SetText(Me.ToggleVisibilityButton, StringTable.GetString(109652))
        End If
    End Sub

    Private Sub SetFocusedRowValues(ByVal sender As Object, ByVal e As EventArgs)
        ' Each call writes one value into the column named by StringTable: a stored integer,
        ' SessionSettings.Value, or an empty string.
        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(123073), EmbeddedData.ReadInt32(24796))
        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(109327), EmbeddedData.ReadInt32(24800))
        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113145), EmbeddedData.ReadInt32(24804))

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113130), EmbeddedData.ReadInt32(24808))

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113209), SessionSettings.Value)
        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113236), "")
        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113292), SessionSettings.Value)

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(112915), SessionSettings.Value)

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113455), "")

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(109572), EmbeddedData.ReadInt32(24812))
        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113074), "")

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113393), EmbeddedData.ReadInt32(24816))
        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(112819), SessionSettings.Value)

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(85152), SessionSettings.Value)

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113499), SessionSettings.Value)

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(113549), SessionSettings.Value)

        LapisHolder.Apply(Me.MainGridView, StringTable.GetString(112971), SessionSettings.Value)
    End Sub

    Private Sub FillAllRows(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer
        ' VB evaluates the start, limit and step of a For loop once, so rows added during the loop
        ' are not visited.
        For i = EmbeddedData.ReadInt32(24820) To RowCounter.Count(Me.MainGridView) - EmbeddedData.ReadInt32(24824) Step EmbeddedData.ReadInt32(24836)
            ' The value is recomputed on each pass from FillValueEdit's checked state, mapped
            ' through SharedHolder051.Map to one of two stored integers.
            SessionTokens.SetCellValue(Me.MainGridView, i, StringTable.GetString(112392), ObjectIdentityProvider.GetValue(SharedHolder051.Map(SharedHolder97.IsChecked(Me.FillValueEdit), EmbeddedData.ReadInt32(24828), EmbeddedData.ReadInt32(24832))))
        Next
    End Sub

End Class
