Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function ValidateAndSave() As Boolean
        Try
            Dim sql As String = ""
            Dim affected As Integer
            Dim isMissing As Boolean = If(SharedHolder048.Compare(ReaderHost.GetValue(codeEdit), "", EmbeddedData.ReadInt32(64752) <> 0) = EmbeddedData.ReadInt32(64756), 1, 0) = EmbeddedData.ReadInt32(64760) And
                    SharedHolder048.Compare(ValueReader.GetValue(valueEdit), "", EmbeddedData.ReadInt32(64764) <> 0) = EmbeddedData.ReadInt32(64768) Or
                    SharedHolder048.Compare(ReaderHost.GetValue(codeEdit), "", EmbeddedData.ReadInt32(64772) <> 0) = EmbeddedData.ReadInt32(64776) And
                    If(SharedHolder048.Compare(ValueReader.GetValue(valueEdit), "", EmbeddedData.ReadInt32(64780) <> 0) = EmbeddedData.ReadInt32(64784), 1, 0) = EmbeddedData.ReadInt32(64788)
            If isMissing Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(335617), CType(EmbeddedData.ReadInt32(64792), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(64796) <> 0
            End If

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64800) <> 0) = EmbeddedData.ReadInt32(64804), 1, 0) = EmbeddedData.ReadInt32(64808), StringTable.GetString(36914), ""), StringTable.GetString(335734)),
                    SharedHolder051.Map(SharedHolder1472.CompareValues(PhotoHolder128.GetValue(amountEdit1), Vortex.Convert(StringTable.GetString(321979))) > EmbeddedData.ReadInt32(64812),
                        TextFormatter.Concat(StringTable.GetString(35428), AccessFlags.FormatValue(PhotoHolder128.GetValue(amountEdit1), StringTable.GetString(19945)), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64816) <> 0) = EmbeddedData.ReadInt32(64820), 1, 0) = EmbeddedData.ReadInt32(64824), StringTable.GetString(36914), ""), StringTable.GetString(335783)),
                    SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.GetValue(codeEdit), "", EmbeddedData.ReadInt32(64828) <> 0) = EmbeddedData.ReadInt32(64832), 1, 0) = EmbeddedData.ReadInt32(64836),
                        TextFormatter.Concat(StringTable.GetString(35428), TypeHolder78.Replace(ReaderHost.GetValue(codeEdit), StringTable.GetString(35428), ""), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64840) <> 0) = EmbeddedData.ReadInt32(64844), 1, 0) = EmbeddedData.ReadInt32(64848), StringTable.GetString(36914), ""), StringTable.GetString(335802)),
                    SharedHolder051.Map(SharedHolder1472.CompareValues(PhotoHolder128.GetValue(valueEdit), Vortex.Convert(StringTable.GetString(321979))) > EmbeddedData.ReadInt32(64852),
                        TextFormatter.Concat(StringTable.GetString(35428), AccessFlags.FormatValue(PhotoHolder128.GetValue(valueEdit), StringTable.GetString(19945)), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64856) <> 0) = EmbeddedData.ReadInt32(64860), 1, 0) = EmbeddedData.ReadInt32(64864), StringTable.GetString(36914), ""), StringTable.GetString(335829)),
                    SharedHolder051.Map(SharedHolder1472.CompareValues(PhotoHolder128.GetValue(amountEdit2), Vortex.Convert(StringTable.GetString(321979))) > EmbeddedData.ReadInt32(64868),
                        TextFormatter.Concat(StringTable.GetString(35428), AccessFlags.FormatValue(PhotoHolder128.GetValue(amountEdit2), StringTable.GetString(19945)), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64872) <> 0) = EmbeddedData.ReadInt32(64876), 1, 0) = EmbeddedData.ReadInt32(64880), StringTable.GetString(36914), ""), StringTable.GetString(335864)),
                    SharedHolder051.Map(SharedHolder1472.CompareValues(PhotoHolder128.GetValue(amountEdit3), Vortex.Convert(StringTable.GetString(321979))) > EmbeddedData.ReadInt32(64884),
                        TextFormatter.Concat(StringTable.GetString(35428), AccessFlags.FormatValue(PhotoHolder128.GetValue(amountEdit3), StringTable.GetString(19945)), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64888) <> 0) = EmbeddedData.ReadInt32(64892), 1, 0) = EmbeddedData.ReadInt32(64896), StringTable.GetString(36914), ""), StringTable.GetString(335895)),
                    SharedHolder051.Map(SharedHolder1472.CompareValues(PhotoHolder128.GetValue(amountEdit4), Vortex.Convert(StringTable.GetString(321979))) > EmbeddedData.ReadInt32(64900),
                        TextFormatter.Concat(StringTable.GetString(35428), AccessFlags.FormatValue(PhotoHolder128.GetValue(amountEdit4), StringTable.GetString(19945)), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64904) <> 0) = EmbeddedData.ReadInt32(64908), 1, 0) = EmbeddedData.ReadInt32(64912), StringTable.GetString(36914), ""), StringTable.GetString(335934)),
                    SharedHolder051.Map(SharedHolder1472.CompareValues(PhotoHolder128.GetValue(amountEdit5), Vortex.Convert(StringTable.GetString(321979))) > EmbeddedData.ReadInt32(64916),
                        TextFormatter.Concat(StringTable.GetString(35428), AccessFlags.FormatValue(PhotoHolder128.GetValue(amountEdit5), StringTable.GetString(19945)), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64920) <> 0) = EmbeddedData.ReadInt32(64924), 1, 0) = EmbeddedData.ReadInt32(64928), StringTable.GetString(36914), ""), StringTable.GetString(335957)),
                    SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.GetValue(textEdit1), "", EmbeddedData.ReadInt32(64932) <> 0) = EmbeddedData.ReadInt32(64936), 1, 0) = EmbeddedData.ReadInt32(64940),
                        TextFormatter.Concat(StringTable.GetString(35428), TypeHolder78.Replace(TypeHolder78.Replace(ReaderHost.GetValue(textEdit1), StringTable.GetString(35428), ""), StringTable.GetString(36914), StringTable.GetString(48356)), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = DefaultHolder55.ToText(DecimalBoxer.Concat(sql, InstanceHolder162.Join(InstanceHolder162.Join(SharedHolder051.Map(If(SharedHolder048.Compare(sql, "", EmbeddedData.ReadInt32(64944) <> 0) = EmbeddedData.ReadInt32(64948), 1, 0) = EmbeddedData.ReadInt32(64952), StringTable.GetString(36914), ""), StringTable.GetString(335982)),
                    SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.GetValue(textEdit2), "", EmbeddedData.ReadInt32(64956) <> 0) = EmbeddedData.ReadInt32(64960), 1, 0) = EmbeddedData.ReadInt32(64964),
                        TextFormatter.Concat(StringTable.GetString(35428), TypeHolder78.Replace(ReaderHost.GetValue(textEdit2), StringTable.GetString(35428), ""), StringTable.GetString(35428)), StringTable.GetString(35431)))))

            sql = SharedHolder432.Combine(StringTable.GetString(336005), sql, StringTable.GetString(185115), InstanceHolder02.ToText(_ownerId))
            affected = AppStartup.ExecuteCommand(sql, CType(EmbeddedData.ReadInt32(64968), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(64972), "", Nothing, "", DefaultOptions.Value)
            If affected < EmbeddedData.ReadInt32(64976) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(40251), CType(EmbeddedData.ReadInt32(64980), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(64984) <> 0
            End If
            Dim synced As Boolean = SiteNoteSync.SyncWithMobileService(Me, _recordId, EmbeddedData.ReadInt32(64988) <> 0)
            Return EmbeddedData.ReadInt32(64992) <> 0
        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            SharedInstanceHolder121.Reset()
        End Try
    End Function

End Class
