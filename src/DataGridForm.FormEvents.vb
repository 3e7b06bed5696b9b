Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub HandleFormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        AccessChecker.ApplyLayout(gridView1, NickelHolder.Combine(SharedInstanceHolder040.Read(Me), _filterValue), EmbeddedData.ReadInt32(102172) <> 0, EmbeddedData.ReadInt32(102176) <> 0)
        AccessChecker.ApplyLayout(gridView2, NickelHolder.Combine(SharedInstanceHolder040.Read(Me), _filterValue), EmbeddedData.ReadInt32(102180) <> 0, EmbeddedData.ReadInt32(102184) <> 0)
        AppStartup.TrySendContent(ResourceStrings2.GetString2(17421), ResourceStrings2.GetString2(17442), NickelHolder.Combine(ResourceStrings2.GetString2(410304), _filterValue), InstanceHolder02.Format(CInt(SharedInstanceHolder151.Read(dockPanel1))))
        AppStartup.TrySendContent(ResourceStrings2.GetString2(17421), ResourceStrings2.GetString2(17442), NickelHolder.Combine(ResourceStrings2.GetString2(410357), _filterValue), InstanceHolder02.Format(SingletonHolder16.Read(dockPanel1)))
    End Sub

    Private Sub AdjustLayout(ByVal sender As Object, ByVal e As EventArgs)
        InstanceHolder76.Apply(sidePanel, DialogTexts.Read(Me) - DialogTexts.Read(sidePanel) - EmbeddedData.ReadInt32(102188))
        SingletonHolder29.Apply(mainPanel, ControlLocationReader.Read(sidePanel) - ControlLocationReader.Read(mainPanel) - EmbeddedData.ReadInt32(102192))
        SingletonHolder29.Apply(gridControl1, ControlLocationReader.Read(sidePanel) - ControlLocationReader.Read(gridControl1) - EmbeddedData.ReadInt32(102196))
    End Sub

    Private Sub HandleFormLoad(ByVal sender As Object, ByVal e As EventArgs)
        AccessChecker.ApplyLayout(gridView1, NickelHolder.Combine(SharedInstanceHolder040.Read(Me), _filterValue), EmbeddedData.ReadInt32(102200) <> 0, EmbeddedData.ReadInt32(102204) <> 0)
        AccessChecker.ApplyLayout(gridView2, NickelHolder.Combine(SharedInstanceHolder040.Read(Me), _filterValue), EmbeddedData.ReadInt32(102208) <> 0, EmbeddedData.ReadInt32(102212) <> 0)
        SharedHolder057.Apply(dockPanel1, CType(InstanceHolder402.Parse(AppStartup.FetchContent(ResourceStrings2.GetString2(17421), ResourceStrings2.GetString2(17442), NickelHolder.Combine(ResourceStrings2.GetString2(410304), _filterValue), InstanceHolder02.Format(EmbeddedData.ReadInt32(102216)))), DevExpress.XtraBars.Docking.DockVisibility))
        ProtectedInstanceHolder013.Apply(dockPanel1, InstanceHolder402.Parse(AppStartup.FetchContent(ResourceStrings2.GetString2(17421), ResourceStrings2.GetString2(17442), NickelHolder.Combine(ResourceStrings2.GetString2(410357), _filterValue), InstanceHolder02.Format(SingletonHolder16.Read(dockPanel1)))))
        ProtectedHolder125.SetVisible(commandItem2, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(102220), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(102224), ExportContext.IconKind)))
        Dim filter As String = _filterValue
        If SharedHolder048.Compare(filter, ResourceStrings2.GetString2(21693), EmbeddedData.ReadInt32(102228) <> 0) = EmbeddedData.ReadInt32(102232) Then
            ProtectedHolder125.SetVisible(commandItem1, EmbeddedData.ReadInt32(102236) <> 0)
            ProtectedHolder125.SetVisible(commandItem2, EmbeddedData.ReadInt32(102240) <> 0)
            ProtectedHolder125.SetVisible(commandItem3, EmbeddedData.ReadInt32(102244) <> 0)
            SharedHolder140.Apply(gridControl1, gridView2)
        ElseIf SharedHolder048.Compare(filter, ResourceStrings2.GetString2(21704), EmbeddedData.ReadInt32(102248) <> 0) = EmbeddedData.ReadInt32(102252) Then
            ProtectedHolder125.SetVisible(commandItem1, EmbeddedData.ReadInt32(102256) <> 0)
            ProtectedHolder125.SetVisible(commandItem2, EmbeddedData.ReadInt32(102260) <> 0)
            ProtectedHolder125.SetVisible(commandItem3, EmbeddedData.ReadInt32(102264) <> 0)
            ProtectedInstanceHolder013.Apply(mainPanel, SingletonHolder16.Read(Me) - EmbeddedData.ReadInt32(102268))
            SharedHolder144.Apply(SharedHolder068.Find(ColumnCollectionGetter.Read(gridView1), ResourceStrings2.GetString2(405513)), EmbeddedData.ReadInt32(102272) <> 0)
            SharedHolder144.Apply(SharedHolder068.Find(ColumnCollectionGetter.Read(gridView1), ResourceStrings2.GetString2(405684)), EmbeddedData.ReadInt32(102276) <> 0)
            SharedHolder144.Apply(SharedHolder068.Find(ColumnCollectionGetter.Read(gridView1), ResourceStrings2.GetString2(406058)), EmbeddedData.ReadInt32(102280) <> 0)
            SharedHolder144.Apply(SharedHolder068.Find(ColumnCollectionGetter.Read(gridView1), ResourceStrings2.GetString2(405579)), EmbeddedData.ReadInt32(102284) <> 0)
            ProtectedInstanceHolder013.Apply(sidePanel, SingletonHolder16.Read(mainPanel))
            SharedHolder140.Apply(gridControl1, gridView3)
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(410408), CType(EmbeddedData.ReadInt32(102288), MsgBoxStyle), SessionSettings.Value)
        ElseIf SharedHolder048.Compare(filter, ResourceStrings2.GetString2(21725), EmbeddedData.ReadInt32(102292) <> 0) = EmbeddedData.ReadInt32(102296) Then
            ProtectedHolder125.SetVisible(commandItem1, EmbeddedData.ReadInt32(102300) <> 0)
            ProtectedHolder125.SetVisible(commandItem2, EmbeddedData.ReadInt32(102304) <> 0)
            ProtectedHolder125.SetVisible(commandItem3, EmbeddedData.ReadInt32(102308) <> 0)
            ProtectedInstanceHolder013.Apply(mainPanel, SingletonHolder16.Read(Me) - EmbeddedData.ReadInt32(102312))
            ProtectedInstanceHolder013.Apply(sidePanel, SingletonHolder16.Read(mainPanel))
            SharedHolder140.Apply(gridControl1, gridView4)
        End If
        AdjustLayout(sender, e)
        ProcessStartupMode()
    End Sub

    Private Sub LoadData()
        Try
            Dim firstValue As String
            Dim secondValue As String
            Dim query As String
            Dim table As DataTable
            firstValue = PhotoHolder080.Read(ProtectedInstanceHolder026.Find(gridView1, ResourceStrings2.GetString2(18382)))
            secondValue = PhotoHolder080.Read(ProtectedInstanceHolder026.Find(gridView1, ResourceStrings2.GetString2(19811)))
            Dim filter As String
            If SharedHolder048.Compare(firstValue, "", EmbeddedData.ReadInt32(102316) <> 0) = EmbeddedData.ReadInt32(102320) Then
                Exit Sub
            End If
            filter = _filterValue
            If SharedHolder048.Compare(filter, ResourceStrings2.GetString2(21693), EmbeddedData.ReadInt32(102324) <> 0) = EmbeddedData.ReadInt32(102328) Then
                query = TextFormatter.Combine(ResourceStrings2.GetString2(410594), firstValue.Replace("'", "''"), ResourceStrings2.GetString2(35428))
            ElseIf SharedHolder048.Compare(filter, ResourceStrings2.GetString2(21704), EmbeddedData.ReadInt32(102332) <> 0) = EmbeddedData.ReadInt32(102336) Then
                query = TextFormatter.Combine(ResourceStrings2.GetString2(410916), If(secondValue, "").Replace("'", "''"), ResourceStrings2.GetString2(411088))
            End If
            If If(SharedHolder048.Compare(query, "", EmbeddedData.ReadInt32(102340) <> 0) = EmbeddedData.ReadInt32(102344), 1, 0) = EmbeddedData.ReadInt32(102348) Then table = AppStartup.QueryTable(query, CType(EmbeddedData.ReadInt32(102352), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(102356))
            InstanceHolder013.Apply(gridControl1, table)
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Exclamation, SessionSettings.Value)
        End Try
    End Sub

    Private Sub HandleRefresh(ByVal sender As Object, ByVal e As EventArgs)
        ProcessStartupMode()
    End Sub

    Private Sub HandleNoOp(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnPrintClick(ByVal sender As Object, ByVal e As EventArgs)
        AccessChecker.Validate(gridView1, "")
    End Sub

    Private Sub OpenDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As EditDialog = New EditDialog(gridView1, PhotoHolder102.Read(gridView1), "")
        Falcon.Show(dialog)
        dialog.Dispose()
    End Sub

    Private Sub OpenNewDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As EditDialog = New EditDialog(gridView1, Nothing, NickelHolder.Combine(SharedInstanceHolder040.Read(Me), _filterValue))
        Falcon.Show(dialog)
        dialog.Dispose()
    End Sub

End Class
