Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Partial Public NotInheritable Class ControlSamplesForm
    Inherits XtraForm

    Friend mainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend dataGrid As DevExpress.XtraGrid.GridControl
    Friend gridPopupMenu As System.Windows.Forms.ContextMenuStrip
    Friend selectorEdit As DevExpress.XtraEditors.RadioGroup
    Friend sectionItem1, sectionItem2, sectionItem3, sectionItem4, sectionItem5, sectionItem6 As System.Windows.Forms.Control

    Private Sub OnFormLoad(sender As Object, e As EventArgs)
        Dim table As DataTable = Nothing
        Try
            ProtectedHolder125.SetVisible(sectionItem1, EmbeddedData.ReadInt32(12548) <> 0)
            ProtectedHolder125.SetVisible(sectionItem2, EmbeddedData.ReadInt32(12552) <> 0)
            ProtectedHolder125.SetVisible(sectionItem3, EmbeddedData.ReadInt32(12556) <> 0)
            ProtectedHolder125.SetVisible(sectionItem4, EmbeddedData.ReadInt32(12560) <> 0)
            ProtectedHolder125.SetVisible(sectionItem5, EmbeddedData.ReadInt32(12564) <> 0)
            ProtectedHolder125.SetVisible(sectionItem6, EmbeddedData.ReadInt32(12568) <> 0)
            Dim selection As String = PhotoHolder080.ToText(StreamPoolHost.GetValue(selectorEdit))
            Dim matched As Boolean = SharedHolder048.Compare(selection, StringTable.GetString(55472), EmbeddedData.ReadInt32(12572) <> 0) = EmbeddedData.ReadInt32(12576)
            If matched Then
                ProtectedHolder125.SetVisible(sectionItem1, EmbeddedData.ReadInt32(12580) <> 0)
            Else
                matched = SharedHolder048.Compare(selection, StringTable.GetString(56891), EmbeddedData.ReadInt32(12584) <> 0) = EmbeddedData.ReadInt32(12588)
                If matched Then
                    ProtectedHolder125.SetVisible(sectionItem2, EmbeddedData.ReadInt32(12592) <> 0)
                Else
                    matched = SharedHolder048.Compare(selection, StringTable.GetString(56953), EmbeddedData.ReadInt32(12596) <> 0) = EmbeddedData.ReadInt32(12600)
                    If matched Then
                        ProtectedHolder125.SetVisible(sectionItem4, EmbeddedData.ReadInt32(12604) <> 0)
                        table = AppStartup.QueryTable(NickelHolder.Concat(StringTable.GetString(58670), InstanceHolder02.ToText(_recordId)), CType(EmbeddedData.ReadInt32(12608), AccessFlags.Mode), "", EmbeddedData.ReadInt32(12612))
                        InstanceHolder013.Bind(dataGrid, table)
                        ProtectedHolder125.SetVisible(sectionItem6, EmbeddedData.ReadInt32(12616) <> 0)
                    Else
                        matched = SharedHolder048.Compare(selection, StringTable.GetString(56921), EmbeddedData.ReadInt32(12620) <> 0) = EmbeddedData.ReadInt32(12624)
                        If matched Then
                            ProtectedHolder125.SetVisible(sectionItem3, EmbeddedData.ReadInt32(12628) <> 0)
                        Else
                            matched = SharedHolder048.Compare(selection, StringTable.GetString(56985), EmbeddedData.ReadInt32(12632) <> 0) = EmbeddedData.ReadInt32(12636)
                            If matched Then
                                ProtectedHolder125.SetVisible(sectionItem5, EmbeddedData.ReadInt32(12640) <> 0)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ExceptionReporter.ReportException3(ex, Me, sender, e, table)
            Throw
        End Try
    End Sub

    Private Sub OnPopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Dim hitInfo As GridHitInfo = Nothing
        Dim view As GridView = Nothing
        Try
            view = GridViewCastHelper.Cast(sender)
            hitInfo = SharedHolder31.Calculate(view, SlotHolder052.Read(e))
            If HitInfoTest.Test(hitInfo) Then
                SlotHolder031.Apply(view, SharedInstanceHolder094.Read(hitInfo))
                InstanceHolder372.Show(gridPopupMenu, BorderPens.GetGridControl(view), SlotHolder052.Read(e))
            End If
        Catch ex As Exception
            ExceptionReporter.ReportException4(ex, Me, sender, e, hitInfo, view)
            Throw
        End Try
    End Sub

    Private Sub OnValidateRow(sender As Object, e As ValidateRowEventArgs)
        Dim quantity As Integer = 0
        Dim stockCode As String = Nothing
        Dim affected As Integer = 0
        Try
            stockCode = TypeHolder78.Replace(PhotoHolder080.ToText(NettleHolder.GetCell(mainGridView, InstanceHolder772.GetRowHandle(e), StringTable.GetString(20632))), StringTable.GetString(35428), "")
            Dim parts As String()
            Dim condition As Boolean = InstanceHolder772.GetRowHandle(e) = EmbeddedData.ReadInt32(12644)
            If condition Then
                quantity = EmbeddedData.ReadInt32(12648)
            Else
                quantity = InstanceHolder70.Convert2(NettleHolder.GetCell(mainGridView, InstanceHolder772.GetRowHandle(e), StringTable.GetString(20649)))
            End If
            condition = If(_recordId < EmbeddedData.ReadInt32(12652), 1, 0) = EmbeddedData.ReadInt32(12656)
            If condition Then
                Dim check As Boolean = If(quantity < EmbeddedData.ReadInt32(12660), 1, 0) = EmbeddedData.ReadInt32(12664)
                If check Then
                    affected = AppStartup.ExecuteCommand(SharedHolder432.Concat(StringTable.GetString(58763), stockCode, StringTable.GetString(40374), InstanceHolder02.ToText(quantity)), CType(EmbeddedData.ReadInt32(12668), AccessFlags.Mode), "", EmbeddedData.ReadInt32(12672), "", Nothing, "", DefaultOptions.Value)
                Else
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(12676))
                    parts(EmbeddedData.ReadInt32(12680)) = StringTable.GetString(58350)
                    parts(EmbeddedData.ReadInt32(12684)) = InstanceHolder02.ToText(_recordId)
                    parts(EmbeddedData.ReadInt32(12688)) = StringTable.GetString(58490)
                    parts(EmbeddedData.ReadInt32(12692)) = stockCode
                    parts(EmbeddedData.ReadInt32(12696)) = StringTable.GetString(58521)
                    parts(EmbeddedData.ReadInt32(12700)) = InstanceHolder02.ToText(_recordId)
                    parts(EmbeddedData.ReadInt32(12704)) = StringTable.GetString(42852)
                    parts(EmbeddedData.ReadInt32(12708)) = stockCode
                    parts(EmbeddedData.ReadInt32(12712)) = StringTable.GetString(18070)
                    affected = AppStartup.ExecuteCommand(Cobalt.Concat(parts), CType(EmbeddedData.ReadInt32(12716), AccessFlags.Mode), "", EmbeddedData.ReadInt32(12720), "", Nothing, "", DefaultOptions.Value)
                    check = affected > EmbeddedData.ReadInt32(12724)
                    If check Then LapisHolder.SetCell(mainGridView, StringTable.GetString(20649), affected)
                End If
            Else
                LapisHolder.SetCell(mainGridView, StringTable.GetString(20649), StringTable.GetString(58858))
            End If
        Catch ex As Exception
            ExceptionReporter.ReportException5(ex, Me, sender, e, quantity, stockCode, affected)
            Throw
        End Try
    End Sub

    Private Sub OnDeleteClick(sender As Object, e As EventArgs)
        Dim stockCode As String = Nothing
        Dim rowId As Integer = 0, affected As Integer = 0
        Dim readError As Exception = Nothing, deleteError As Exception = Nothing
        Try
            Try
                Try
                    rowId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Read(mainGridView, StringTable.GetString(20649)))
                    stockCode = DefaultHolder55.ToText(ProtectedInstanceHolder026.Read(mainGridView, StringTable.GetString(20632)))
                Catch readError
                End Try
                Dim condition As Boolean = CInt(MessageBoxHelper.ShowMessage(NickelHolder.Concat(stockCode, StringTable.GetString(55481)), CType(EmbeddedData.ReadInt32(12728), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(12732)
                If condition Then
                    Exit Sub
                End If
                condition = rowId > EmbeddedData.ReadInt32(12736)
                If condition Then
                    affected = AppStartup.ExecuteCommand(NickelHolder.Concat(StringTable.GetString(58863), InstanceHolder02.ToText(rowId)), CType(EmbeddedData.ReadInt32(12740), AccessFlags.Mode), "", EmbeddedData.ReadInt32(12744), "", Nothing, "", DefaultOptions.Value)
                    condition = If(affected = EmbeddedData.ReadInt32(12748), 1, 0) = EmbeddedData.ReadInt32(12752)
                    If condition Then
                        MessageBoxHelper.ShowMessage(StringTable.GetString(56033), CType(EmbeddedData.ReadInt32(12756), MsgBoxStyle), SessionSettings.Value)
                        Exit Sub
                    End If
                    InstanceHolder183.Apply(mainGridView, RowHandleHolder.Read(mainGridView))
                Else
                    InstanceHolder183.Apply(mainGridView, RowHandleHolder.Read(mainGridView))
                End If
            Catch deleteError
                MessageBoxHelper.ShowMessage(deleteError.Message, MsgBoxStyle.Critical, SessionSettings.Value)
            End Try
        Catch ex As Exception
            ExceptionReporter.ReportException7(ex, Me, sender, e, stockCode, rowId, affected, readError, deleteError)
            Throw
        End Try
    End Sub
End Class
