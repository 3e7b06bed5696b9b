Imports DevExpress.XtraEditors

Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "   Methodlar   "
    Private Sub OnGridValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
        Try
            Dim fieldValue As String = GridRowValidator.ValidateRowTotals(ObjectIdentityProvider.Invoke(sender), e, _recordId)
            If If(SharedHolder048.Invoke(fieldValue, "", EmbeddedData.ReadInt32(113112) <> 0) = EmbeddedData.ReadInt32(113116), 1, 0) = EmbeddedData.ReadInt32(113120) Then
                Dim table As DataTable = AppStartup.QueryTable(TextFormatter.Invoke(StringTable.GetString(428257), fieldValue, StringTable.GetString(35428)), EmbeddedData.ReadInt32(113124), "", EmbeddedData.ReadInt32(113128))
                LapisHolder.Invoke(GridView5, StringTable.GetString(60493), fieldValue)
                If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) = EmbeddedData.ReadInt32(113132) Then
                    LapisHolder.Invoke(GridView5, StringTable.GetString(367830), ObjectIdentityProvider.Invoke(PrintSettings.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), EmbeddedData.ReadInt32(113136)), EmbeddedData.ReadInt32(113140))))
                End If
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub OnRecalculateTotals(ByVal sender As Object, ByVal e As EventArgs)
        Try
            PhotoHolder045.Invoke(ValueEdit1, SingletonHolder16.Invoke(ValueEdit1) - DiscountCalculator.Invoke(ValueEdit1) - EmbeddedData.ReadInt32(113144))
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub OnApplyFilter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            LoadRecordGrid(DefaultHolder55.Invoke(SharedHolder051.Map(LightHost.Invoke(FilterEdit1) = EmbeddedData.ReadInt32(113148), StringTable.GetString(48118), StringTable.GetString(428254))))
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub OnUpdateButtonStates(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim focusedView As Object = ObjectReader.Invoke(GridControl1)
            If PopoverHost.Invoke(focusedView, ProtectedInstanceHolder038.Invoke(GridView1), EmbeddedData.ReadInt32(113152) <> 0) Then
                InstanceHolder66.Invoke(GridView1)
            ElseIf PopoverHost.Invoke(focusedView, ProtectedInstanceHolder038.Invoke(GridView2), EmbeddedData.ReadInt32(113156) <> 0) Then
                InstanceHolder66.Invoke(GridView2)
            ElseIf PopoverHost.Invoke(focusedView, ProtectedInstanceHolder038.Invoke(GridView3), EmbeddedData.ReadInt32(113160) <> 0) Then
                InstanceHolder66.Invoke(GridView3)
            ElseIf PopoverHost.Invoke(focusedView, ProtectedInstanceHolder038.Invoke(GridView4), EmbeddedData.ReadInt32(113164) <> 0) Then
                InstanceHolder66.Invoke(GridView4)
            ElseIf PopoverHost.Invoke(focusedView, ProtectedInstanceHolder038.Invoke(GridView5), EmbeddedData.ReadInt32(113168) <> 0) Then
                InstanceHolder66.Invoke(GridView5)
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub OnToggleBusy(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ValidateEntries(EmbeddedData.ReadInt32(113172) <> 0)
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub OnShowSelectDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim noteForm As NoteEditForm = Nothing
        Try
            noteForm = New NoteEditForm(EmbeddedData.ReadInt32(113176), _recordId)
            Dim result As DialogResult = Falcon.Invoke(noteForm)
            If CInt(SharedHolder104.Invoke(noteForm)) = EmbeddedData.ReadInt32(113180) Then
                Dim loaded As Object = PageScraper.LoadRecordsAlternate(GridControl2, _recordId)
            End If
        Catch ex As Exception
            Throw
        Finally
            If noteForm IsNot Nothing Then noteForm.Dispose()
        End Try
    End Sub
    Private Sub OnConfirmDelete(ByVal sender As Object, ByVal e As EventArgs)
        Dim configForm As ConfigurationForm = Nothing
        Try
            configForm = New ConfigurationForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(GridView6, StringTable.GetString(20649))), EmbeddedData.ReadInt32(113184))
            Falcon.Invoke(configForm)
            If CInt(SharedHolder104.Invoke(configForm)) = EmbeddedData.ReadInt32(113188) Or CInt(SharedHolder104.Invoke(configForm)) = EmbeddedData.ReadInt32(113192) Then
                PageScraper.LoadRecords(GridControl3, _recordId)
            End If
        Catch ex As Exception
            Throw
        Finally
            If configForm IsNot Nothing Then configForm.Dispose()
        End Try
    End Sub
    Private Sub OnProcessDialogResult(ByVal sender As Object, ByVal e As EventArgs)
        Dim noteForm As NoteEditForm = Nothing
        Try
            Dim rowId As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(GridView7, StringTable.GetString(20649)))
            noteForm = New NoteEditForm(rowId, EmbeddedData.ReadInt32(113196))
            Dim result As DialogResult = Falcon.Invoke(noteForm)
            If CInt(SharedHolder104.Invoke(noteForm)) = EmbeddedData.ReadInt32(113200) Then
                LapisHolder.Invoke(GridView7, StringTable.GetString(20632), ReaderHost.Invoke(noteForm.ResultText))
                LapisHolder.Invoke(GridView7, StringTable.GetString(20593), PhotoHolder128.Invoke(noteForm.ResultValue))
            ElseIf CInt(SharedHolder104.Invoke(noteForm)) = EmbeddedData.ReadInt32(113204) Then
                InstanceHolder183.Invoke(GridView7, FocusedRowReader.Invoke(GridView7))
            End If
        Catch ex As Exception
            Throw
        Finally
            If noteForm IsNot Nothing Then noteForm.Dispose()
        End Try
    End Sub
    Private Sub OnShowInfoDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim configForm As ConfigurationForm = Nothing
        Try
            configForm = New ConfigurationForm(EmbeddedData.ReadInt32(113208), _recordId)
            Dim result As DialogResult = Falcon.Invoke(configForm)
            If CInt(SharedHolder104.Invoke(configForm)) = EmbeddedData.ReadInt32(113212) Then
                Dim loaded As Object = PageScraper.LoadRecords(GridControl3, _recordId)
            End If
        Catch ex As Exception
            Throw
        Finally
            If configForm IsNot Nothing Then configForm.Dispose()
        End Try
    End Sub
    Private Sub OnShowInputDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim entryForm As DataEntryForm2 = Nothing
        Try
            entryForm = New DataEntryForm2(InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(GridView8, StringTable.GetString(20649))), "", EmbeddedData.ReadInt32(113216), EmbeddedData.ReadInt32(113220), "", DateTime.MinValue)
            Falcon.Invoke(entryForm)
            If CInt(SharedHolder104.Invoke(entryForm)) = EmbeddedData.ReadInt32(113224) Or CInt(SharedHolder104.Invoke(entryForm)) = EmbeddedData.ReadInt32(113228) Then
                PageScraper.LoadGridHeaders(GridControl4, _recordId)
            End If
        Catch ex As Exception
            Throw
        Finally
            If entryForm IsNot Nothing Then entryForm.Dispose()
        End Try
    End Sub
    Private Sub OnShowPromptDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim entryForm As DataEntryForm2 = Nothing
        Try
            entryForm = New DataEntryForm2(EmbeddedData.ReadInt32(113232), "", _recordId, EmbeddedData.ReadInt32(113236), "", DateTime.MinValue)
            Dim result As DialogResult = Falcon.Invoke(entryForm)
            If CInt(SharedHolder104.Invoke(entryForm)) = EmbeddedData.ReadInt32(113240) Then
                Dim loaded As Object = PageScraper.LoadGridHeaders(GridControl4, _recordId)
            End If
        Catch ex As Exception
            Throw
        Finally
            If entryForm IsNot Nothing Then entryForm.Dispose()
        End Try
    End Sub
    Private Sub OnOpenFile(ByVal sender As Object, ByVal e As EventArgs)
        Dim button As SimpleButton
        Dim entryForm As DataEntryForm = Nothing
        Dim importForm As ImageImportForm = Nothing
        Try
            button = SimpleButtonCaster.[TryCast](sender)
            Dim buttonText As String = SharedInstanceHolder040.Invoke(button)
            If SharedHolder048.Invoke(buttonText, SharedInstanceHolder040.Invoke(SimpleButton1), EmbeddedData.ReadInt32(113244) <> 0) = EmbeddedData.ReadInt32(113248) Then
                entryForm = New DataEntryForm(EmbeddedData.ReadInt32(113252), _recordId)
                Dim result As DialogResult = Falcon.Invoke(entryForm)
                Dim loaded As Object = PageScraper.LoadRecordsByDate(GridControl5, EmbeddedData.ReadInt32(113256) <> 0, _recordId, DateTime.MinValue, EmbeddedData.ReadInt32(113260) <> 0)
            ElseIf SharedHolder048.Invoke(buttonText, SharedInstanceHolder040.Invoke(SimpleButton2), EmbeddedData.ReadInt32(113264) <> 0) = EmbeddedData.ReadInt32(113268) Then
                importForm = New ImageImportForm(EmbeddedData.ReadInt32(113272), _recordId)
                Dim result As DialogResult = Falcon.Invoke(importForm)
                Dim loaded As Object = PageScraper.LoadRecordsByDate(GridControl6, EmbeddedData.ReadInt32(113276) <> 0, _recordId, DateTime.MinValue, EmbeddedData.ReadInt32(113280) <> 0)
            End If
        Catch ex As Exception
            Throw
        Finally
            If entryForm IsNot Nothing Then entryForm.Dispose()
            If importForm IsNot Nothing Then importForm.Dispose()
        End Try
    End Sub
    Private Sub OnLoadImage(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer
        Dim fileName As String
        Dim picker As PhotoPickerForm = Nothing
        Dim img As Image = Nothing
        Dim entryForm As DataEntryForm = Nothing
        Try
            fileName = StringSlicer.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(GridView9, StringTable.GetString(85702))), EmbeddedData.ReadInt32(113284), EmbeddedData.ReadInt32(113288))
            i = InstanceHolder402.Invoke(TypeHolder78.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(GridView9, StringTable.GetString(85702))), fileName, ""))
            If SharedHolder048.Invoke(SlotHolder025.Invoke(PhotoHolder102.Invoke(GridView9)), StringTable.GetString(85717), EmbeddedData.ReadInt32(113292) <> 0) = EmbeddedData.ReadInt32(113296) Then
                img = ImageCaster.Cast(AccessFlags.BytesToImage(ByteArrayCaster.Cast(ProtectedInstanceHolder026.Invoke(GridView9, StringTable.GetString(85717)))))
                picker = New PhotoPickerForm(img, EmbeddedData.ReadInt32(113300) <> 0)
                ProtectedHolder125.SetVisible(picker.ImageViewer, EmbeddedData.ReadInt32(113304) <> 0)
                Falcon.Invoke(picker)
            Else
                entryForm = New DataEntryForm(i, EmbeddedData.ReadInt32(113308))
                Falcon.Invoke(entryForm)
                If CInt(SharedHolder104.Invoke(entryForm)) = EmbeddedData.ReadInt32(113312) Or CInt(SharedHolder104.Invoke(entryForm)) = EmbeddedData.ReadInt32(113316) Then
                    Dim loaded As Object = PageScraper.LoadRecordsByDate(GridControl5, EmbeddedData.ReadInt32(113320) <> 0, _recordId, DateTime.MinValue, EmbeddedData.ReadInt32(113324) <> 0)
                End If
            End If
        Catch ex As Exception
            Throw
        Finally
            If picker IsNot Nothing Then picker.Dispose()
            If img IsNot Nothing Then img.Dispose()
            If entryForm IsNot Nothing Then entryForm.Dispose()
        End Try
    End Sub
#End Region

End Class
