Imports DevExpress.XtraEditors

Partial Public NotInheritable Class ImportForm
    Inherits XtraForm

    Private Sub ConfirmExit(ByVal sender As Object, ByVal e As EventArgs)
        If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString2(141368), CType(EmbeddedData.ReadInt32(30168), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(30172) Then Exit Sub
        SharedHolder042.CloseForm(Me)
    End Sub

    Private Sub SetStatusIndicator(ByVal picture As PictureEdit, ByVal label As LabelControl, ByVal enabled As Boolean, ByVal message As String)
        SlotHolder116.SetFont(label, FontFactory.Create(PrairieHolder.GetFont(label), CType(EmbeddedData.ReadInt32(30176), FontStyle)))
        If If(enabled, 1, 0) = EmbeddedData.ReadInt32(30180) Then
            InstanceHolder332.SetText(label, NickelHolder.Concat(PhotoHolder085.GetText(label), message))
        End If
        ControlEnabler.SetEnabled(saveButton, enabled)
        SharedHolder36.SetImage(picture, ImageCaster.Cast(SharedHolder051.Map(If(enabled, 1, 0) = EmbeddedData.ReadInt32(30184), AppResources.close_16x16, AppResources.checkbox_16x16)))
        ProtectedHolder125.SetVisible(picture, EmbeddedData.ReadInt32(30188) <> 0)
        SharedHolder64.RefreshForm(Me)
    End Sub

    Private Sub OnTransferClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim selectedCode As String = ""
        Dim msg As String = ""
        Dim sonuc As Integer
        Dim kodu As String = ""
        Dim recordId As Integer
        Dim parts() As String
        If PopoverHost.Matches(ObjectReader.GetTag(modeRadioGroup), StringTable.GetString2(130095), EmbeddedData.ReadInt32(30192) <> 0) Then
            msg = StringTable.GetString2(141473)
        Else
            msg = StringTable.GetString2(140730)
        End If
        selectedCode = SharedHolder127.GetText(codeEdit)
        If SharedHolder048.CompareStrings(selectedCode, "", EmbeddedData.ReadInt32(30196) <> 0) = EmbeddedData.ReadInt32(30200) Then
            MessageBoxHelper.ShowMessage(StringTable.GetString2(141480), CType(EmbeddedData.ReadInt32(30204), MsgBoxStyle), SessionSettings.Value)
        Else
            Try
                kodu = DefaultHolder55.ToSafeString(ProtectedInstanceHolder026.GetFocusedValue(recordGridView, StringTable.GetString2(21345)))
                recordId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetFocusedValue(recordGridView, StringTable.GetString2(141565)))
                If CInt(MessageBoxHelper.ShowMessage(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(StringTable.GetString2(141582), ObjectReader.GetTag(modeRadioGroup)), StringTable.GetString2(141655)), selectedCode), StringTable.GetString2(141704)), kodu), StringTable.GetString2(141777)), CType(EmbeddedData.ReadInt32(30208), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(30212) Then Exit Sub
                kodu = kodu.Replace("'", "''")
                selectedCode = selectedCode.Replace("'", "''")
                ' The commands run in one transaction: a failed one exits before Complete,
                ' so the commands before it are rolled back.
                Using scope As New System.Transactions.TransactionScope(System.Transactions.TransactionScopeOption.Required, New System.Transactions.TransactionOptions With {.IsolationLevel = System.Transactions.IsolationLevel.ReadCommitted})
                    If PopoverHost.Matches(ObjectReader.GetTag(modeRadioGroup), StringTable.GetString2(130095), EmbeddedData.ReadInt32(30216) <> 0) Then
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30220))
                        parts(EmbeddedData.ReadInt32(30224)) = StringTable.GetString2(141866)
                        parts(EmbeddedData.ReadInt32(30228)) = InstanceHolder02.ToText(recordId)
                        parts(EmbeddedData.ReadInt32(30232)) = StringTable.GetString2(141965)
                        parts(EmbeddedData.ReadInt32(30236)) = kodu
                        parts(EmbeddedData.ReadInt32(30240)) = StringTable.GetString2(141984)
                        parts(EmbeddedData.ReadInt32(30244)) = kodu
                        parts(EmbeddedData.ReadInt32(30248)) = StringTable.GetString2(142007)
                        parts(EmbeddedData.ReadInt32(30252)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30256)) = StringTable.GetString2(142042)
                        parts(EmbeddedData.ReadInt32(30260)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30264)) = StringTable.GetString2(18070)
                        sonuc = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(30268), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(30272), "", Nothing, "", DefaultOptions.Value)
                        If sonuc < EmbeddedData.ReadInt32(30276) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString2(142071), CType(EmbeddedData.ReadInt32(30280), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30284))
                        parts(EmbeddedData.ReadInt32(30288)) = StringTable.GetString2(142118)
                        parts(EmbeddedData.ReadInt32(30292)) = InstanceHolder02.ToText(recordId)
                        parts(EmbeddedData.ReadInt32(30296)) = StringTable.GetString2(141965)
                        parts(EmbeddedData.ReadInt32(30300)) = kodu
                        parts(EmbeddedData.ReadInt32(30304)) = StringTable.GetString2(141984)
                        parts(EmbeddedData.ReadInt32(30308)) = kodu
                        parts(EmbeddedData.ReadInt32(30312)) = StringTable.GetString2(142217)
                        parts(EmbeddedData.ReadInt32(30316)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30320)) = StringTable.GetString2(142042)
                        parts(EmbeddedData.ReadInt32(30324)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30328)) = StringTable.GetString2(18070)
                        sonuc = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(30332), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(30336), "", Nothing, "", DefaultOptions.Value)
                        If sonuc < EmbeddedData.ReadInt32(30340) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString2(142298), CType(EmbeddedData.ReadInt32(30344), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30348))
                        parts(EmbeddedData.ReadInt32(30352)) = StringTable.GetString2(142345)
                        parts(EmbeddedData.ReadInt32(30356)) = InstanceHolder02.ToText(recordId)
                        parts(EmbeddedData.ReadInt32(30360)) = StringTable.GetString2(142440)
                        parts(EmbeddedData.ReadInt32(30364)) = kodu
                        parts(EmbeddedData.ReadInt32(30368)) = StringTable.GetString2(142473)
                        parts(EmbeddedData.ReadInt32(30372)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30376)) = StringTable.GetString2(35428)
                        sonuc = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(30380), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(30384), "", Nothing, "", DefaultOptions.Value)
                        If sonuc < EmbeddedData.ReadInt32(30388) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString2(142556), CType(EmbeddedData.ReadInt32(30392), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30396))
                        parts(EmbeddedData.ReadInt32(30400)) = StringTable.GetString2(142603)
                        parts(EmbeddedData.ReadInt32(30404)) = InstanceHolder02.ToText(recordId)
                        parts(EmbeddedData.ReadInt32(30408)) = StringTable.GetString2(142440)
                        parts(EmbeddedData.ReadInt32(30412)) = kodu
                        parts(EmbeddedData.ReadInt32(30416)) = StringTable.GetString2(142473)
                        parts(EmbeddedData.ReadInt32(30420)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30424)) = StringTable.GetString2(35428)
                        sonuc = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(30428), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(30432), "", Nothing, "", DefaultOptions.Value)
                        If sonuc < EmbeddedData.ReadInt32(30436) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString2(142698), CType(EmbeddedData.ReadInt32(30440), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                    Else
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30444))
                        parts(EmbeddedData.ReadInt32(30448)) = StringTable.GetString2(142745)
                        parts(EmbeddedData.ReadInt32(30452)) = InstanceHolder02.ToText(recordId)
                        parts(EmbeddedData.ReadInt32(30456)) = StringTable.GetString2(142848)
                        parts(EmbeddedData.ReadInt32(30460)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30464)) = StringTable.GetString2(35428)
                        sonuc = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(30468), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(30472), "", Nothing, "", DefaultOptions.Value)
                        If sonuc < EmbeddedData.ReadInt32(30476) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString2(142933), CType(EmbeddedData.ReadInt32(30480), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30484))
                        parts(EmbeddedData.ReadInt32(30488)) = StringTable.GetString2(142976)
                        parts(EmbeddedData.ReadInt32(30492)) = InstanceHolder02.ToText(recordId)
                        parts(EmbeddedData.ReadInt32(30496)) = StringTable.GetString2(142848)
                        parts(EmbeddedData.ReadInt32(30500)) = selectedCode
                        parts(EmbeddedData.ReadInt32(30504)) = StringTable.GetString2(35428)
                        sonuc = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(30508), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(30512), "", Nothing, "", DefaultOptions.Value)
                        If sonuc < EmbeddedData.ReadInt32(30516) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString2(142933), CType(EmbeddedData.ReadInt32(30520), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                    End If
                    scope.Complete()
                End Using
                Me.OnStepChanged(ObjectIdentityProvider.Pass(sender), e)
                If SharedInstanceHolder058.GetCount(TypeHolder28.GetItems(codeEdit)) = EmbeddedData.ReadInt32(30524) Then ControlEnabler.SetEnabled(transferButton, EmbeddedData.ReadInt32(30528) <> 0)
            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                MessageBoxHelper.ShowMessage(StringTable.GetString2(143079), CType(EmbeddedData.ReadInt32(30532), MsgBoxStyle), SessionSettings.Value)
                SharedInstanceHolder121.Reset()
            End Try
        End If
    End Sub
End Class
