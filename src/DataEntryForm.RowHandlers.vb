Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base

Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadRecords()
        Try
            _layoutLimit = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(SettingsView, ResourceStrings2.GetString2(367678)))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnPhotoBrowseClick(sender As Object, e As EventArgs)
        Dim picker As PhotoPickerForm = Nothing
        Dim photo As Image
        Dim photoPart As String
        Dim result As Integer
        Try
            Yonder.Invoke(PhotoSlider)
            FileAttributeSetter.Invoke(PhotoSlider, EmbeddedData.ReadInt32(85244))
            photo = Jetsam.Invoke(PhotoSlider)
            picker = New PhotoPickerForm(photo, EmbeddedData.ReadInt32(85248) <> 0)
            Falcon.Invoke(picker)
            Dim separators As Char()
            If SharedHolder104.Invoke(picker) = EmbeddedData.ReadInt32(85252) Then
                Dim photoName As String = PhotoHolder080.Invoke(SlotHolder063.Invoke(photo))
                separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(85256))
                separators(EmbeddedData.ReadInt32(85260)) = ChrW(EmbeddedData.ReadInt32(85264))
                photoPart = InstanceHolder773.Invoke(photoName, separators)(EmbeddedData.ReadInt32(85268))
                If If(SharedHolder048.Invoke(photoPart, ResourceStrings2.GetString2(9196), EmbeddedData.ReadInt32(85272) <> 0) = EmbeddedData.ReadInt32(85276), 1, 0) = EmbeddedData.ReadInt32(85280) Then
                    result = AppStartup.ExecuteCommand(SharedHolder432.Invoke(ResourceStrings2.GetString2(376573), photoPart.Replace("'", "''"), ResourceStrings2.GetString2(376640), InstanceHolder02.Invoke(_currentRecordId)), ExportContext.AuthCredentials.Connection, "", EmbeddedData.ReadInt32(85284), "", Nothing, "", DefaultOptions.Value)
                    If result < EmbeddedData.ReadInt32(85288) Then
                        Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(376693), CType(EmbeddedData.ReadInt32(85292), MsgBoxStyle), SessionSettings.Value)
                        SharedHolder075.Invoke(PhotoSlider)
                        Exit Sub
                    End If
                End If
                If PhotoHolder073.Invoke(SharedHolder26.Invoke(SlotHolder063.Invoke(photo), ResourceStrings2.GetString2(371795), CType(EmbeddedData.ReadInt32(85296), CompareMethod))) Then
                    SharedHolder059.Invoke(DuneHolder.Invoke(PhotoSlider), photo)
                    If PhotoHolder104.Invoke(DuneHolder.Invoke(PhotoSlider)) > EmbeddedData.ReadInt32(85300) Then
                        SharedHolder064.Invoke(InletHolder.Invoke(DuneHolder.Invoke(PhotoSlider), EmbeddedData.ReadInt32(85304)), InstanceHolder162.Invoke(SlotHolder063.Invoke(InletHolder.Invoke(DuneHolder.Invoke(PhotoSlider), EmbeddedData.ReadInt32(85308))), ResourceStrings2.GetString2(374794)))
                        SharedHolder36.Invoke(PhotoPicture, InletHolder.Invoke(DuneHolder.Invoke(PhotoSlider), EmbeddedData.ReadInt32(85312)))
                    End If
                Else
                    SharedHolder059.Invoke(DuneHolder.Invoke(PhotoSlider), photo)
                End If
                If PhotoHolder104.Invoke(DuneHolder.Invoke(PhotoSlider)) = EmbeddedData.ReadInt32(85316) Then
                    ProtectedHolder125.SetVisible(PhotoInfoControl, EmbeddedData.ReadInt32(85320) <> 0)
                    SharedHolder36.Invoke(PhotoPicture, PictureHolder97.Picture)
                    ProtectedHolder125.SetVisible(PhotoPicture, EmbeddedData.ReadInt32(85324) <> 0)
                End If
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(376738), CType(EmbeddedData.ReadInt32(85328), MsgBoxStyle), SessionSettings.Value)
                SharedHolder075.Invoke(PhotoSlider)
            Else
                SharedHolder075.Invoke(PhotoSlider)
            End If
        Catch ex As Exception
            Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Invoke(ResourceStrings2.GetString2(376791), InstanceHolder403.Invoke(ex)), CType(EmbeddedData.ReadInt32(85332), MsgBoxStyle), SessionSettings.Value)
            SharedHolder075.Invoke(PhotoSlider)
        Finally
            If picker IsNot Nothing Then picker.Dispose()
        End Try
    End Sub

    Private Sub OnRowValidating(sender As Object, e As ValidateRowEventArgs)
        Dim secondText As String
        Dim recordId As Integer
        Dim firstText As String
        Dim result As Integer
        firstText = ResourceStrings2.GetString2(35431)
        secondText = ResourceStrings2.GetString2(35431)
        Try
            recordId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(EntryGridView, ResourceStrings2.GetString2(20649)))
            Dim parts As String()
            If If(ProtectedInstanceHolder026.Invoke(EntryGridView, ResourceStrings2.GetString2(370989)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(85336) Then firstText = TextFormatter.Invoke(ResourceStrings2.GetString2(35428), TypeHolder78.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(EntryGridView, ResourceStrings2.GetString2(370989))), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(35428))
            If If(ProtectedInstanceHolder026.Invoke(EntryGridView, ResourceStrings2.GetString2(371088)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(85340) Then
                If PhotoHolder073.Invoke(InstanceHolder052.Invoke(Agate.Invoke(ProtectedInstanceHolder026.Invoke(EntryGridView, ResourceStrings2.GetString2(371088)), EmbeddedData.ReadInt32(85344), EmbeddedData.ReadInt32(85348) <> 0), DefaultHolder40.Invoke(ProtectedInstanceHolder026.Invoke(EntryGridView, ResourceStrings2.GetString2(371088)), EmbeddedData.ReadInt32(85352), EmbeddedData.ReadInt32(85356) <> 0))) Then
                    SharedHolder128.Invoke(e, ResourceStrings2.GetString2(376822))
                    InstanceHolder303.Invoke(e, EmbeddedData.ReadInt32(85360) <> 0)
                    Exit Sub
                End If
                secondText = TextFormatter.Invoke(ResourceStrings2.GetString2(35428), TypeHolder78.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(EntryGridView, ResourceStrings2.GetString2(371088))), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)), ResourceStrings2.GetString2(35428))
            End If
            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(85364))
            parts(EmbeddedData.ReadInt32(85368)) = ResourceStrings2.GetString2(376893)
            parts(EmbeddedData.ReadInt32(85372)) = firstText
            parts(EmbeddedData.ReadInt32(85376)) = ResourceStrings2.GetString2(376974)
            parts(EmbeddedData.ReadInt32(85380)) = secondText
            parts(EmbeddedData.ReadInt32(85384)) = ResourceStrings2.GetString2(185115)
            parts(EmbeddedData.ReadInt32(85388)) = InstanceHolder02.Invoke(recordId)
            result = AppStartup.ExecuteCommand(Cobalt.Invoke(parts), CType(EmbeddedData.ReadInt32(85392), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(85396), "", Nothing, "", DefaultOptions.Value)
            If result < EmbeddedData.ReadInt32(85400) Then
                Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(85404), MsgBoxStyle), SessionSettings.Value)
            End If
        Catch ex As Exception
            Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(85404), MsgBoxStyle), SessionSettings.Value)
        End Try
    End Sub

    Private Sub OnRowButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Dim placeForm As ProductionPlaceForm
        Dim caption As String = SharedHolder023.Invoke(SharedInstanceHolder029.Invoke(e))
        If SharedHolder048.Invoke(caption, ResourceStrings2.GetString2(369734), EmbeddedData.ReadInt32(85408) <> 0) = EmbeddedData.ReadInt32(85412) Then
            placeForm = New ProductionPlaceForm(CType(EmbeddedData.ReadInt32(85416), PageScraper.ResponseKind))
            Dim answer As DialogResult = Falcon.Invoke(placeForm)
            LoadData()
        End If
    End Sub

    Private Sub OnEditClick(sender As Object, e As EventArgs)
        Dim editor As RichEditRibbonForm
        If RunImport(EmbeddedData.ReadInt32(85420) <> 0) Then
            editor = New RichEditRibbonForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(DocumentGridView, ResourceStrings2.GetString2(20649))), CType(EmbeddedData.ReadInt32(85424), RichEditRibbonForm.DocumentMode), _columnIndex, "", _currentRecordId, EmbeddedData.ReadInt32(85428) <> 0, "", EmbeddedData.ReadInt32(85432) <> 0, DefaultOptions.Value)
            Dim answer As DialogResult = Falcon.Invoke(editor)
        End If
    End Sub

    Private Sub OnFilterChanged(sender As Object, e As EventArgs)
        RunImport(EmbeddedData.ReadInt32(85436) <> 0)
    End Sub

End Class
