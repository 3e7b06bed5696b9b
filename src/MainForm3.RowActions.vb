' Row and menu actions for the form's grids and bar menus. Double-click handlers read cells from
' the focused row and turn them into record ids, then open edit, picker or import dialogs, and
' sometimes reload a result grid afterward. AddMenuItem builds context-menu entries on
' menuBarManager and wires their click handlers. Most handlers nest two Try blocks. The inner
' catch records the error through InstanceHolder252 and resets SharedInstanceHolder121, so the
' handler returns normally. The outer catch passes the locals to ExceptionReporter and rethrows.
Imports DevExpress.XtraBars

Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the personnel edit dialog for the double-clicked record. The id cell is converted to
    ''' text and then to Int32, so a non-numeric cell throws. That exception is reported with the
    ''' sender and args and rethrown, because this handler has no inner catch.
    ''' </summary>
    Private Sub OnRecordsViewDoubleClick(sender As Object, e As EventArgs)
        Try
            PageScraper.ShowPersonnelEditDialog(
                InstanceHolder402.ToInt32(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(recordsView, StringTable.GetString(20649)))),
                EmbeddedData.ReadInt32(123392) <> 0)
        Catch ex As Exception
            ExceptionReporter.Report(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Closes whichever tab documentTabs currently reports as selected, not necessarily the tab
    ''' whose button was clicked.
    ''' </summary>
    Private Sub OnDockButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs)
        Try
            InstanceHolder372.CloseDocument(documentHost, documentTabs, SlotHolder020.GetSelected(documentTabs))
        Catch ex As Exception
            ExceptionReporter.Report(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Opens a MainForm4 for the focused saved row unless its code cell matches a fixed table
    ''' string.
    ''' </summary>
    Private Sub OnSavedViewDoubleClick(sender As Object, e As EventArgs)
        Dim form As MainForm4
        Dim recordId As Integer
        Dim caught As Exception
        Try
            Try
                Dim code As String = PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(savedView, StringTable.GetString(60493)))
                ' The comparison result is tested against a configured value, and the form opens
                ' only when they differ. On a match the handler does nothing.
                If Not (SharedHolder048.CompareStrings(code, StringTable.GetString(123029), EmbeddedData.ReadInt32(123396) <> 0) = EmbeddedData.ReadInt32(123400)) Then
                    recordId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(savedView, StringTable.GetString(20649)))
                    form = New MainForm4(recordId)
                    ' MainForm4 becomes a sibling child of this form's own MDI parent, not a child
                    ' of this form.
                    ZoomLevels.SetMdiParent(form, TypeHolder53.GetMdiParent(Me))
                    SharedHolder107.Show(form)
                End If
            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                caught = ex
                SharedInstanceHolder121.Reset()
            End Try
        Catch outerEx As Exception
            ExceptionReporter.ReportWithState(outerEx, Me, sender, e, form, recordId, caught)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The print row either shows its stored photo or opens a data-entry form. When that form
    ''' closes with an accepted result, printResultGrid is reloaded for the current owner.
    ''' </summary>
    Private Sub OnPrintViewDoubleClick(sender As Object, e As EventArgs)
        Dim recordId As Integer
        Dim key As String
        Dim ownerId As Integer
        Dim picker As PhotoPickerForm
        Dim photo As Image
        Dim entryForm As DataEntryForm
        Dim caught As Exception
        Try
            Try
                ' key is a fixed slice of the row's text. Its bounds come from embedded values.
                key = StringSlicer.Slice(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(printView, StringTable.GetString(85702))), EmbeddedData.ReadInt32(123404), EmbeddedData.ReadInt32(123408))

                ' The key is replaced by an empty string in the same text and the rest is parsed
                ' as the id. For example, text "X17" with key "X" leaves "17", which gives 17. Any
                ' other non-digit left over makes the parse throw into the inner catch.
                recordId = InstanceHolder402.ToInt32(TypeHolder78.ReplaceText(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(printView, StringTable.GetString(85702))), key, ""))

                ' ownerId comes from the focused row of ownerView, a separate grid. It is read
                ' even when the photo branch never uses it.
                ownerId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(ownerView, StringTable.GetString(16747)))

                ' The text of printView's current value is compared with the name of the photo
                ' column. The result decides between the photo branch and the entry-form branch.
                Dim matches As Boolean =
                    SharedHolder048.CompareStrings(SlotHolder025.GetText(PhotoHolder102.GetValue(printView)), StringTable.GetString(85717), EmbeddedData.ReadInt32(123412) <> 0) =
                    EmbeddedData.ReadInt32(123416)

                If (matches) Then
                    ' The photo cell is cast to a byte array and decoded into an Image. An empty
                    ' or non-image cell throws here.
                    photo = ImageCaster.Cast(AccessFlags.FromBytes(ByteArrayCaster.Cast(ProtectedInstanceHolder026.GetCellValue(printView, StringTable.GetString(85717)))))
                    ' The picker is shown for viewing only, with its selector visibility set from
                    ' an embedded flag.
                    picker = New PhotoPickerForm(photo, EmbeddedData.ReadInt32(123420) <> 0)

                    ProtectedHolder125.SetVisible(picker.ImageSelector, EmbeddedData.ReadInt32(123424) <> 0)
                    Dim pickerResult As DialogResult = Falcon.ShowModal(picker)
                Else
                    ' DataEntryForm receives the parsed id plus a configured mode value.
                    entryForm = New DataEntryForm(recordId, EmbeddedData.ReadInt32(123428))
                    Falcon.ShowModal(entryForm)

                    ' matches is reused here and becomes true when the dialog result equals either
                    ' of two configured values. Only those results trigger the reload.
                    matches = CInt(SharedHolder104.GetDialogResult(entryForm)) = EmbeddedData.ReadInt32(123432) Or CInt(SharedHolder104.GetDialogResult(entryForm)) = EmbeddedData.ReadInt32(123436)
                    ' The reload passes DateTime.MinValue as the date, together with ownerId from
                    ' ownerView.
                    If matches Then PageScraper.LoadRecordsByDate(printResultGrid, EmbeddedData.ReadInt32(123440) <> 0, ownerId, DateTime.MinValue, EmbeddedData.ReadInt32(123444) <> 0)
                End If
            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                caught = ex
                SharedInstanceHolder121.Reset()
            End Try
        Catch outerEx As Exception
            ExceptionReporter.ReportWithValues(outerEx, Me, sender, e, recordId, key, ownerId, picker, photo, entryForm, caught)
            Throw
        End Try
    End Sub

    Private Sub OnPreviewSourceViewDoubleClick(sender As Object, e As EventArgs)
        Dim recordId As Integer
        Dim key As String
        Dim ownerId As Integer
        Dim picker As PhotoPickerForm
        Dim photo As Image
        Dim importForm As ImageImportForm
        Dim caught As Exception
        Try
            Try
                ' This mirrors OnPrintViewDoubleClick but reads previewSourceView, opens
                ' ImageImportForm and reloads previewResultGrid. Changes to one handler
                ' usually need to be made in the other as well.
                key = StringSlicer.Slice(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(previewSourceView, StringTable.GetString(85702))), EmbeddedData.ReadInt32(123448), EmbeddedData.ReadInt32(123452))

                recordId = InstanceHolder402.ToInt32(TypeHolder78.ReplaceText(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(previewSourceView, StringTable.GetString(85702))), key, ""))

                ownerId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(ownerView, StringTable.GetString(16747)))

                Dim matches As Boolean =
                    SharedHolder048.CompareStrings(SlotHolder025.GetText(PhotoHolder102.GetValue(previewSourceView)), StringTable.GetString(85717), EmbeddedData.ReadInt32(123456) <> 0) =
                    EmbeddedData.ReadInt32(123460)

                If (matches) Then
                    photo = ImageCaster.Cast(AccessFlags.FromBytes(ByteArrayCaster.Cast(ProtectedInstanceHolder026.GetCellValue(previewSourceView, StringTable.GetString(85717)))))
                    picker = New PhotoPickerForm(photo, EmbeddedData.ReadInt32(123464) <> 0)

                    ProtectedHolder125.SetVisible(picker.ImageSelector, EmbeddedData.ReadInt32(123468) <> 0)
                    Dim pickerResult As DialogResult = Falcon.ShowModal(picker)
                Else
                    importForm = New ImageImportForm(recordId, EmbeddedData.ReadInt32(123472))
                    Falcon.ShowModal(importForm)

                    ' As in the print handler, either of two configured dialog results counts as
                    ' accepted.
                    matches = CInt(SharedHolder104.GetDialogResult(importForm)) = EmbeddedData.ReadInt32(123476) Or CInt(SharedHolder104.GetDialogResult(importForm)) = EmbeddedData.ReadInt32(123480)
                    If matches Then
                        ' loaded holds the reload's return value and is not read afterward.
                        Dim loaded As Object = PageScraper.LoadRecordsByDate(previewResultGrid, EmbeddedData.ReadInt32(123484) <> 0, ownerId, DateTime.MinValue, EmbeddedData.ReadInt32(123488) <> 0)
                    End If
                End If
            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                caught = ex
                SharedInstanceHolder121.Reset()
            End Try
        Catch outerEx As Exception
            ExceptionReporter.ReportWithValues(outerEx, Me, sender, e, recordId, key, ownerId, picker, photo, importForm, caught)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Creates a bar item in contextMenu and links it into menuGroup. It returns the new BarSubItem
    ''' when asSubItem is set, otherwise a BarButtonItem, and Nothing if the inner block fails.
    ''' </summary>
    Private Function AddMenuItem(menu As PopupMenu, caption As String, imageName As String, hint As String,
                                 Optional parentItem As BarSubItem = Nothing, Optional useWordIcon As Boolean = True,
                                 Optional asSubItem As Boolean = False, Optional glyph As Image = Nothing) As Object
        Dim result As Object
        Dim button As BarButtonItem
        Dim subItem As BarSubItem
        Dim caught As Exception
        Try
            Try
                ' BeginUpdate batches item changes on menuBarManager. The matching EndItemsUpdate
                ' call comes after the item is configured in each branch.
                SharedHolder42.BeginUpdate(menuBarManager)

                Dim itemName As String
                Dim flag As Boolean = asSubItem
                ' The sub-item branch ignores parentItem and useWordIcon and returns early after
                ' linking into menuGroup.
                If (flag) Then
                    subItem = InstanceHolder015.CreateSubItem()

                    Dim subItemLink As BarItemLink = SharedHolder088.AddItem(contextMenu, subItem)
                    ' The Caption is set from imageName while the Name is set from caption. The
                    ' button branch does the same, so callers must pass arguments in that order.
                    ProtectedHolder26.SetCaption(subItem, imageName)
                    ProtectedHolder114.SetName(subItem, caption)
                    Talon.SetTag(subItem, hint)
                    ' The item's index in the manager is computed here, but it is not used later.
                    Dim subItemPosition As Integer = ItemPositionFinder.IndexOf(SharedHolder057.GetItems(menuBarManager), subItem)
                    InstanceHolder463.EndItemsUpdate(menuBarManager)

                    ItemImageSetter.SetImage(InstanceHolder33.GetImageOptions(subItem), glyph)

                    TypeHolder12.BeginUpdate(menuGroup)
                    LinkAdder.AddLink(menuGroup, subItem)
                    TreeNodeHost.EndUpdate(menuGroup)
                    result = subItem
                    Return result
                End If

                ' The button is created with caption before its Caption and Name are set below,
                ' using the same swapped assignment as the sub-item branch.
                button = SharedInstanceHolder002.CreateButton(menuBarManager, caption)

                SharedHolder088.AddItem(contextMenu, button)

                ProtectedInstanceHolder055.SetCaption(button, imageName)
                ProtectedHolder114.SetName(button, caption)
                Talon.SetTag(button, hint)

                Dim buttonPosition As Integer = ItemPositionFinder.IndexOf(SharedHolder057.GetItems(menuBarManager), button)
                InstanceHolder463.EndItemsUpdate(menuBarManager)

                ' Without a glyph, the icon falls back to a bundled Word or Excel resource chosen
                ' by useWordIcon, which defaults to the Word icon.
                flag = QuartzHolder.IsMissing(glyph)
                If (flag) Then
                    ItemImageSetter.SetImage(ImageKeyGetter.GetImageOptions(button), ImageCaster.Cast(SharedHolder051.Map(useWordIcon, AppResources.Word_2_icon, AppResources.Excel_2_icon)))
                Else
                    ItemImageSetter.SetImage(ImageKeyGetter.GetImageOptions(button), glyph)
                End If

                ' Top-level buttons go into menuGroup. Child buttons go under parentItem and get a
                ' click handler chosen by the parent's name.
                flag = QuartzHolder.IsMissing(parentItem)
                If (flag) Then
                    TypeHolder12.BeginUpdate(menuGroup)
                    LinkAdder.AddLink(menuGroup, button)
                    TreeNodeHost.EndUpdate(menuGroup)
                Else
                    SlotHolder083.AddToSubItem(parentItem, button)
                    itemName = PhotoHolder074.GetName(parentItem)

                    ' Buttons under recordsSubMenu open the selected row. Buttons under
                    ' actionsSubMenu go to OnBarItemClicked. Any other parent also falls back to
                    ' OnOpenSelectedRow.
                    flag = SharedHolder048.CompareStrings(itemName, PhotoHolder074.GetName(recordsSubMenu), EmbeddedData.ReadInt32(123492) <> 0) = EmbeddedData.ReadInt32(123496)
                    If (flag) Then
                        SharedInstanceHolder051.AddItemClick(button, New ItemClickEventHandler(AddressOf OnOpenSelectedRow))
                    Else
                        flag = SharedHolder048.CompareStrings(itemName, PhotoHolder074.GetName(actionsSubMenu), EmbeddedData.ReadInt32(123500) <> 0) = EmbeddedData.ReadInt32(123504)
                        If (flag) Then
                            SharedInstanceHolder051.AddItemClick(button, New ItemClickEventHandler(AddressOf OnBarItemClicked))
                        Else
                            SharedInstanceHolder051.AddItemClick(button, New ItemClickEventHandler(AddressOf OnOpenSelectedRow))
                        End If
                    End If
                End If

                result = button

            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                caught = ex
                SharedInstanceHolder121.Reset()
            End Try

            ' This runs after the inner catch, so a failed build returns whatever result held,
            ' Nothing unless it was assigned before the failure.
            Return result
        Catch outerEx As Exception
            ' The report array holds the form, every parameter and every local, placed at indexes
            ' read from embedded data, then it is passed to ReportWithArray before rethrowing.
            Dim values As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(123508))
            values(EmbeddedData.ReadInt32(123512)) = Me
            values(EmbeddedData.ReadInt32(123516)) = menu
            values(EmbeddedData.ReadInt32(123520)) = caption
            values(EmbeddedData.ReadInt32(123524)) = imageName
            values(EmbeddedData.ReadInt32(123528)) = hint
            values(EmbeddedData.ReadInt32(123532)) = parentItem
            values(EmbeddedData.ReadInt32(123536)) = useWordIcon
            values(EmbeddedData.ReadInt32(123540)) = asSubItem
            values(EmbeddedData.ReadInt32(123544)) = glyph
            values(EmbeddedData.ReadInt32(123548)) = result
            values(EmbeddedData.ReadInt32(123552)) = button
            values(EmbeddedData.ReadInt32(123556)) = subItem
            values(EmbeddedData.ReadInt32(123560)) = caught

            ExceptionReporter.ReportWithArray(outerEx, values)
            Throw
        End Try
    End Function

End Class
