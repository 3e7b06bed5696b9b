Imports DevExpress.XtraEditors


Partial Public NotInheritable Class MainForm4
    Inherits XtraForm

    Private Sub HandleFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        AppStartup.TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Invoke(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(336060)), InstanceHolder02.Invoke(SingletonHolder16.Invoke(Me.UserInfoItem)))
        Dim ret_b As Boolean = AccessChecker.Check(Me.MainRibbon, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(64996) <> 0, EmbeddedData.ReadInt32(65000) <> 0, CType(EmbeddedData.ReadInt32(65004), AccessChecker.AccessMode))

    End Sub


    Private Sub OpenNewRecordWindow()
        Dim frm As MainForm4
        Dim ID As Integer
        Try
            ID = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(Me.RecordsView, StringTable.GetString2(336087)))
            frm = New MainForm4(ID)
            ZoomLevels.SetMdiParent(frm, TypeHolder53.Invoke(Me))
            SharedHolder107.Show(frm)
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try

    End Sub


    Private Sub OnFilesViewDoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fle As RichEditRibbonForm
        fle = New RichEditRibbonForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(Me.DocumentsView, StringTable.GetString2(20649))), CType(EmbeddedData.ReadInt32(65008), RichEditRibbonForm.DocumentMode), _recordId, "", _ownerId, EmbeddedData.ReadInt32(65012) <> 0, "", EmbeddedData.ReadInt32(65016) <> 0, DefaultOptions.Value)

        SharedHolder107.Show(fle)

    End Sub


    Private Sub ValidateGridEditor(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Dim vgr As DevExpress.XtraVerticalGrid.Rows.EditorRow
        Dim drm As Integer
        Dim vgrid As DevExpress.XtraVerticalGrid.VGridControl
        Dim pno As Decimal

        Try
            vgrid = VGridControlCaster.TryAsVGridControl(sender)
            vgr = EditorRowCaster2.TryAsEditorRow(Nexus.Invoke(vgrid))
            Dim cls As String = StatusMessages.Invoke(SharedHolder014.Invoke(vgr))
            Dim WO_PARAMETERS As String()
            Dim WO_ARGS As Object()

            If SharedHolder048.Invoke(cls, StringTable.GetString2(328277), EmbeddedData.ReadInt32(65020) <> 0) = EmbeddedData.ReadInt32(65024) Then
                If If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder742.Invoke(e))), 1, 0) = EmbeddedData.ReadInt32(65028) Then
                    WO_PARAMETERS = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(65032))
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65036)) = StringTable.GetString2(336094)
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65040)) = TypeHolder78.Invoke(PhotoHolder080.Invoke(InstanceHolder742.Invoke(e)), StringTable.GetString2(36914), StringTable.GetString2(48356))
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65044)) = StringTable.GetString2(336181)
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65048)) = TypeHolder78.Invoke(PhotoHolder080.Invoke(InstanceHolder742.Invoke(e)), StringTable.GetString2(36914), StringTable.GetString2(48356))
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65052)) = StringTable.GetString2(336220)
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65056)) = InstanceHolder02.Invoke(_ownerId)

                    drm = AppStartup.ExecuteCommand(Cobalt.Invoke(WO_PARAMETERS), CType(EmbeddedData.ReadInt32(65060), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65064), "", Nothing, "", DefaultOptions.Value)
                Else
                    drm = AppStartup.ExecuteCommand(NickelHolder.Invoke(StringTable.GetString2(336251), InstanceHolder02.Invoke(_ownerId)), CType(EmbeddedData.ReadInt32(65068), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65072), "", Nothing, "", DefaultOptions.Value)
                End If
                ProtectedHolder14.Invoke(SharedHolder014.Invoke(Me.ValueEdit), ObjectIdentityProvider.Invoke(InstanceHolder742.Invoke(e)))
            ElseIf SharedHolder048.Invoke(cls, StringTable.GetString2(84212), EmbeddedData.ReadInt32(65076) <> 0) = EmbeddedData.ReadInt32(65080) Then
                If If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder742.Invoke(e))), 1, 0) = EmbeddedData.ReadInt32(65084) Then
                    Dim mathType As Type = ColumnTypeCatalog.Invoke(MathTypeHandles.TypeHandleOfMath())
                    Dim memberName As String = StringTable.GetString2(121342)
                    WO_ARGS = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(65088))
                    WO_ARGS(EmbeddedData.ReadInt32(65092)) = DefaultHolder34.Invoke(InstanceHolder742.Invoke(e), DefaultHolder25.Invoke(EmbeddedData.ReadDouble(65096), InstanceHolder63.Invoke(SharedHolder014.Invoke(Me.AmountEdit))))
                    WO_ARGS(EmbeddedData.ReadInt32(65104)) = EmbeddedData.ReadInt32(65108)
                    pno = SharedHolder812.Invoke(InstanceHolder101.Invoke(Nothing, mathType, memberName, WO_ARGS, Nothing, Nothing, DefaultBinder.Value))

                    WO_PARAMETERS = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(65112))
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65116)) = StringTable.GetString2(336413)
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65120)) = TypeHolder78.Invoke(SharedHolder072.Invoke(pno), StringTable.GetString2(36914), StringTable.GetString2(48356))
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65124)) = StringTable.GetString2(36914)
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65128)) = StatusMessages.Invoke(SharedHolder014.Invoke(vgr))
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65132)) = StringTable.GetString2(336492)
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65136)) = TypeHolder78.Invoke(PhotoHolder080.Invoke(InstanceHolder742.Invoke(e)), StringTable.GetString2(36914), StringTable.GetString2(48356))
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65140)) = StringTable.GetString2(185115)
                    WO_PARAMETERS(EmbeddedData.ReadInt32(65144)) = InstanceHolder02.Invoke(_ownerId)

                    drm = AppStartup.ExecuteCommand(Cobalt.Invoke(WO_PARAMETERS), CType(EmbeddedData.ReadInt32(65148), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65152), "", Nothing, "", DefaultOptions.Value)
                Else
                    drm = AppStartup.ExecuteCommand(SharedHolder432.Invoke(StringTable.GetString2(336495), StatusMessages.Invoke(SharedHolder014.Invoke(vgr)), StringTable.GetString2(336584), InstanceHolder02.Invoke(_ownerId)), CType(EmbeddedData.ReadInt32(65156), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65160), "", Nothing, "", DefaultOptions.Value)
                End If
            ElseIf SharedHolder048.Invoke(cls, StringTable.GetString2(85311), EmbeddedData.ReadInt32(65164) <> 0) = EmbeddedData.ReadInt32(65168) Then
                If If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder742.Invoke(e))), 1, 0) = EmbeddedData.ReadInt32(65172) Then
                    If -If(CUInt(If(Dynamo.Invoke(e), 1, 0)) > CUInt(EmbeddedData.ReadInt32(65176)), 1, 0) > EmbeddedData.ReadDouble(65180) Then
                        Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(336615), CType(EmbeddedData.ReadInt32(65188), MsgBoxStyle), SessionSettings.Value)
                        If answer <> MsgBoxResult.Yes AndAlso answer <> MsgBoxResult.Ok Then
                            PermissionSets.Invoke(e, EmbeddedData.ReadInt32(65192) <> 0)
                            e.Valid = False
                            Exit Sub
                        End If
                    End If
                End If
                WO_PARAMETERS = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(65196))
                WO_PARAMETERS(EmbeddedData.ReadInt32(65200)) = StringTable.GetString2(336664)
                WO_PARAMETERS(EmbeddedData.ReadInt32(65204)) = StatusMessages.Invoke(SharedHolder014.Invoke(vgr))
                WO_PARAMETERS(EmbeddedData.ReadInt32(65208)) = StringTable.GetString2(336492)
                WO_PARAMETERS(EmbeddedData.ReadInt32(65212)) = TypeHolder78.Invoke(PhotoHolder080.Invoke(InstanceHolder742.Invoke(e)), StringTable.GetString2(36914), StringTable.GetString2(48356))
                WO_PARAMETERS(EmbeddedData.ReadInt32(65216)) = StringTable.GetString2(185115)
                WO_PARAMETERS(EmbeddedData.ReadInt32(65220)) = InstanceHolder02.Invoke(_ownerId)

                drm = AppStartup.ExecuteCommand(Cobalt.Invoke(WO_PARAMETERS), CType(EmbeddedData.ReadInt32(65224), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65228), "", Nothing, "", DefaultOptions.Value)
            Else
                WO_PARAMETERS = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(65232))
                WO_PARAMETERS(EmbeddedData.ReadInt32(65236)) = StringTable.GetString2(336664)
                WO_PARAMETERS(EmbeddedData.ReadInt32(65240)) = StatusMessages.Invoke(SharedHolder014.Invoke(vgr))
                WO_PARAMETERS(EmbeddedData.ReadInt32(65244)) = StringTable.GetString2(336492)
                WO_PARAMETERS(EmbeddedData.ReadInt32(65248)) = TypeHolder78.Invoke(PhotoHolder080.Invoke(InstanceHolder742.Invoke(e)), StringTable.GetString2(36914), StringTable.GetString2(48356))
                WO_PARAMETERS(EmbeddedData.ReadInt32(65252)) = StringTable.GetString2(185115)
                WO_PARAMETERS(EmbeddedData.ReadInt32(65256)) = InstanceHolder02.Invoke(_ownerId)

                drm = AppStartup.ExecuteCommand(Cobalt.Invoke(WO_PARAMETERS), CType(EmbeddedData.ReadInt32(65260), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65264), "", Nothing, "", DefaultOptions.Value)
            End If
            If drm < EmbeddedData.ReadInt32(65268) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(40251), CType(EmbeddedData.ReadInt32(65272), MsgBoxStyle), SessionSettings.Value)

            End If
        Catch ex As Exception
            e.Valid = False
            e.ErrorText = ex.Message
        End Try
    End Sub

End Class
