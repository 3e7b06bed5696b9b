Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub UpdateDifference(sender As Object, e As System.EventArgs)
        PhotoHolder045.Execute(DifferenceEdit, SingletonHolder16.Execute(DifferenceEdit) - DiscountCalculator.Execute(DifferenceEdit))
    End Sub

    Private Sub OnFormLoad(sender As Object, e As System.EventArgs)
    End Sub

    Private Sub OnCellValueChanged(sender As Object, e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs)
    End Sub

    Private Sub OnValidateRecord(sender As Object, e As DevExpress.XtraVerticalGrid.Events.ValidateRecordEventArgs)
    End Sub

    Private Sub ValidateEditorInput(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Dim valueText As String, Row As DevExpress.XtraVerticalGrid.Rows.EditorRow, affectedRows As Integer, commandText As String
        Dim myGridCntrl As DevExpress.XtraVerticalGrid.VGridControl
        Dim Yazici_Ayar As String()
        Try
            myGridCntrl = VGridControlCaster.TryAsVGridControl(sender)
            Row = EditorRowCaster2.TryAsEditorRow(Nexus.Execute(myGridCntrl))
            If If(SharedHolder048.Apply(TypeHolder78.Execute(PhotoHolder080.Execute(InstanceHolder742.Execute(e)), StringTable.GetString2(35428), ""), "", EmbeddedData.ReadInt32(112100) <> 0) = EmbeddedData.ReadInt32(112104), 1, 0) = EmbeddedData.ReadInt32(112108) Then
                valueText = TextFormatter.Apply(StringTable.GetString2(35428), TypeHolder78.Execute(PhotoHolder080.Execute(InstanceHolder742.Execute(e)), StringTable.GetString2(35428), ""), StringTable.GetString2(35428))
            Else
                valueText = StringTable.GetString2(336719)
            End If
            Yazici_Ayar = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(112112))
            Yazici_Ayar(EmbeddedData.ReadInt32(112116)) = StringTable.GetString2(336724)
            Yazici_Ayar(EmbeddedData.ReadInt32(112120)) = InstanceHolder02.Apply(_recordId)
            Yazici_Ayar(EmbeddedData.ReadInt32(112124)) = StringTable.GetString2(336847)
            Yazici_Ayar(EmbeddedData.ReadInt32(112128)) = StatusMessages.Execute(SharedHolder014.Execute(Row))
            Yazici_Ayar(EmbeddedData.ReadInt32(112132)) = StringTable.GetString2(336903)
            Yazici_Ayar(EmbeddedData.ReadInt32(112136)) = valueText
            Yazici_Ayar(EmbeddedData.ReadInt32(112140)) = StringTable.GetString2(336998)
            Yazici_Ayar(EmbeddedData.ReadInt32(112144)) = InstanceHolder02.Apply(_recordId)
            Yazici_Ayar(EmbeddedData.ReadInt32(112148)) = StringTable.GetString2(336847)
            Yazici_Ayar(EmbeddedData.ReadInt32(112152)) = StatusMessages.Execute(SharedHolder014.Execute(Row))
            Yazici_Ayar(EmbeddedData.ReadInt32(112156)) = StringTable.GetString2(425572)
            Yazici_Ayar(EmbeddedData.ReadInt32(112160)) = InstanceHolder02.Apply(_recordId)
            Yazici_Ayar(EmbeddedData.ReadInt32(112164)) = StringTable.GetString2(36914)
            Yazici_Ayar(EmbeddedData.ReadInt32(112168)) = StatusMessages.Execute(SharedHolder014.Execute(Row))
            Yazici_Ayar(EmbeddedData.ReadInt32(112172)) = StringTable.GetString2(36914)
            Yazici_Ayar(EmbeddedData.ReadInt32(112176)) = valueText
            Yazici_Ayar(EmbeddedData.ReadInt32(112180)) = StringTable.GetString2(43269)
            commandText = Cobalt.Apply(Yazici_Ayar)
            affectedRows = AppStartup.ExecuteCommand(commandText, CType(EmbeddedData.ReadInt32(112184), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(112188), "", Nothing, "", DefaultOptions.Value)
            If affectedRows < EmbeddedData.ReadInt32(112192) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(40251), CType(EmbeddedData.ReadInt32(112196), MsgBoxStyle), SessionSettings.Value)
            End If
        Catch ex As Exception
            e.Valid = False
            e.ErrorText = ex.Message
        End Try
    End Sub

    Private Sub EditFocusedPersonnel(sender As Object, e As System.EventArgs)
        Dim personnelForm As PersonnelEditForm
        Try
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(112200), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(112204), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(112208) Then
                Exit Sub
            End If
            If SlotHolder110.Apply(ProtectedInstanceHolder026.Execute(RecordsView, StringTable.GetString2(20649)), EmbeddedData.ReadInt32(112212), EmbeddedData.ReadInt32(112216) <> 0) Then
                personnelForm = New PersonnelEditForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.Execute(RecordsView, StringTable.GetString2(20649))), EmbeddedData.ReadInt32(112220) <> 0)
                Falcon.Execute(personnelForm)
                personnelForm.Dispose()
            End If
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    Private Sub OpenFocusedPersonnel()
        Try
            PageScraper.ShowPersonnelEditDialog(InstanceHolder402.Apply(PhotoHolder080.Execute(ProtectedInstanceHolder026.Execute(RecordsView, StringTable.GetString2(20649)))), EmbeddedData.ReadInt32(112224) <> 0)
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    Private Sub ReloadRecords()
        Dim dt As DataTable
        ProtectedHolder125.SetVisible(RecordsGrid, EmbeddedData.ReadInt32(112228) <> 0)
        If If(SharedHolder097.Execute(ShowAllCheck), 1, 0) = EmbeddedData.ReadInt32(112232) Then
            dt = AppStartup.QueryTable(NickelHolder.Apply(StringTable.GetString2(425726), InstanceHolder02.Apply(_recordId)), CType(EmbeddedData.ReadInt32(112236), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(112240))
            SharedHolder144.Execute(EditButton, EmbeddedData.ReadInt32(112244) <> 0)
            SharedHolder144.Execute(DeleteButton, EmbeddedData.ReadInt32(112248) <> 0)
        Else
            Dim Yazici_Ayar As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(112252))
            Yazici_Ayar(EmbeddedData.ReadInt32(112256)) = StringTable.GetString2(426288)
            Yazici_Ayar(EmbeddedData.ReadInt32(112260)) = InstanceHolder02.Apply(_recordId)
            Yazici_Ayar(EmbeddedData.ReadInt32(112264)) = StringTable.GetString2(426880)
            Yazici_Ayar(EmbeddedData.ReadInt32(112268)) = InstanceHolder02.Apply(_recordId)
            Yazici_Ayar(EmbeddedData.ReadInt32(112272)) = StringTable.GetString2(427444)
            dt = AppStartup.QueryTable(Cobalt.Apply(Yazici_Ayar), CType(EmbeddedData.ReadInt32(112276), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(112280))
            SharedHolder144.Execute(EditButton, EmbeddedData.ReadInt32(112284) <> 0)
            SharedHolder144.Execute(DeleteButton, EmbeddedData.ReadInt32(112288) <> 0)
        End If
        InstanceHolder013.Execute(RecordsGrid, dt)
        InstanceHolder862.Execute(StatusLabel, StringTable.GetString2(21258))
        ProtectedHolder125.SetVisible(RecordsGrid, EmbeddedData.ReadInt32(112292) <> 0)
    End Sub
End Class
