Imports System.IO

Partial Public NotInheritable Class DownloadForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function SetUpDatabase(ByVal e As String) As Boolean

        Try

            Dim table As DataTable
            Dim condition As Boolean = PhotoHolder046.IsDebuggerAttached()
            If condition Then
                table = AppStartup.QueryTable(StringTable.GetString(99166),
                                              CType(EmbeddedData.ReadInt32(18648), AccessFlags.DbConnection),
                                              TypeHolder78.Replace(TypeHolder78.Replace(TypeHolder78.Replace(DocumentFormatEnum.FilterText, StringTable.GetString(99199), StringTable.GetString(99216)), StringTable.GetString(99221), StringTable.GetString(99260)), StringTable.GetString(96393),
                                                                   DefaultHolder55.ToText(InstanceHolder162.Append(InstanceHolder162.Append(ReaderHost.ReadText(cboField),
                                                                                                                                            SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.ReadText(txtSearch), "", EmbeddedData.ReadInt32(18652) <> 0) = EmbeddedData.ReadInt32(18656), 1, 0) = EmbeddedData.ReadInt32(18660), StringTable.GetString(96400), "")),
                                                                                                                   ReaderHost.ReadText(txtSearch)))),
                                              EmbeddedData.ReadInt32(18664))
            Else
                table = AppStartup.QueryTable(StringTable.GetString(99166),
                                              CType(EmbeddedData.ReadInt32(18668), AccessFlags.DbConnection),
                                              TypeHolder78.Replace(TypeHolder78.Replace(TypeHolder78.Replace(DocumentFormatEnum.FilterText, StringTable.GetString(99199), StringTable.GetString(99216)), StringTable.GetString(99221), StringTable.GetString(99260)), StringTable.GetString(96393),
                                                                   DefaultHolder55.ToText(InstanceHolder162.Append(InstanceHolder162.Append(StringTable.GetString(48356),
                                                                                                                                            SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.ReadText(txtSearch), "", EmbeddedData.ReadInt32(18672) <> 0) = EmbeddedData.ReadInt32(18676), 1, 0) = EmbeddedData.ReadInt32(18680), StringTable.GetString(96400), "")),
                                                                                                                   ReaderHost.ReadText(txtSearch)))),
                                              EmbeddedData.ReadInt32(18684))
            End If

            condition = If(QuartzHolder.IsMissing(table), 1, 0) = EmbeddedData.ReadInt32(18688)
            If condition Then
                Try
                    Dim innerCondition As Boolean = PhotoHolder046.IsDebuggerAttached()
                    If innerCondition Then
                        ChoiceSet.TryApplyChange(StringTable.GetString(99199), StringTable.GetString(99221), StringTable.GetString(99297),
                                                 TypeHolder78.Replace(TypeHolder78.Replace(TypeHolder78.Replace(DocumentFormatEnum.FilterText, StringTable.GetString(99199), StringTable.GetString(99216)), StringTable.GetString(99221), StringTable.GetString(99260)), StringTable.GetString(96393),
                                                                      DefaultHolder55.ToText(InstanceHolder162.Append(InstanceHolder162.Append(ReaderHost.ReadText(cboField),
                                                                                                                                               SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.ReadText(txtSearch), "", EmbeddedData.ReadInt32(18692) <> 0) = EmbeddedData.ReadInt32(18696), 1, 0) = EmbeddedData.ReadInt32(18700), StringTable.GetString(96400), "")),
                                                                                                                      ReaderHost.ReadText(txtSearch)))))
                    Else
                        Dim changed As Boolean = ChoiceSet.TryApplyChange(StringTable.GetString(99199), StringTable.GetString(99221), StringTable.GetString(99297),
                                                                          TypeHolder78.Replace(TypeHolder78.Replace(TypeHolder78.Replace(DocumentFormatEnum.FilterText, StringTable.GetString(99199), StringTable.GetString(99216)), StringTable.GetString(99221), StringTable.GetString(99260)), StringTable.GetString(96393),
                                                                                               DefaultHolder55.ToText(InstanceHolder162.Append(InstanceHolder162.Append(StringTable.GetString(48356),
                                                                                                                                                                        SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.ReadText(txtSearch), "", EmbeddedData.ReadInt32(18704) <> 0) = EmbeddedData.ReadInt32(18708), 1, 0) = EmbeddedData.ReadInt32(18712), StringTable.GetString(96400), "")),
                                                                                                                                               ReaderHost.ReadText(txtSearch)))))
                    End If

                    innerCondition = PhotoHolder046.IsDebuggerAttached()
                    If innerCondition Then
                        DocumentFormatEnum.FilterText = TypeHolder78.Replace(DocumentFormatEnum.FilterText, StringTable.GetString(96393),
                                                                             DefaultHolder55.ToText(InstanceHolder162.Append(InstanceHolder162.Append(ReaderHost.ReadText(cboField),
                                                                                                                                                      SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.ReadText(txtSearch), "", EmbeddedData.ReadInt32(18716) <> 0) = EmbeddedData.ReadInt32(18720), 1, 0) = EmbeddedData.ReadInt32(18724), StringTable.GetString(96400), "")),
                                                                                                                             ReaderHost.ReadText(txtSearch))))
                    Else
                        DocumentFormatEnum.FilterText = TypeHolder78.Replace(DocumentFormatEnum.FilterText, StringTable.GetString(96393),
                                                                             DefaultHolder55.ToText(InstanceHolder162.Append(InstanceHolder162.Append(StringTable.GetString(48356),
                                                                                                                                                      SharedHolder051.Map(If(SharedHolder048.Compare(ReaderHost.ReadText(txtSearch), "", EmbeddedData.ReadInt32(18728) <> 0) = EmbeddedData.ReadInt32(18732), 1, 0) = EmbeddedData.ReadInt32(18736), StringTable.GetString(96400), "")),
                                                                                                                             ReaderHost.ReadText(txtSearch))))
                    End If

                    innerCondition = If(AccessFlags.Matches(InstanceHolder128.Describe(CType(EmbeddedData.ReadInt32(18740), AccessFlags.DbConnection)), DocumentFormatEnum.FilterText), 1, 0) = EmbeddedData.ReadInt32(18744)
                    If innerCondition Then
                        condition = ChoiceSet.CheckConnection(CType(EmbeddedData.ReadInt32(18748), AccessFlags.DbConnection))
                        If condition Then
                            Dim writer As StreamWriter = SharedHolder77.OpenWriter(NickelHolder.Join(InstanceHolder0432.GetFolder(), StringTable.GetString(96403)), EmbeddedData.ReadInt32(18752) <> 0)
                            CsvWriter.WriteLine(writer, StringTable.GetString(96428))
                            CsvWriter.WriteLine(writer, StringTable.GetString(48356))
                            CsvWriter.WriteLine(writer, NickelHolder.Join(StringTable.GetString(99314), ReaderHost.ReadText(txtSearch)))
                            FileCloser.Close(writer)
                            FileDisposer.Release(writer)
                        Else
                            DialogHost.EndSession()
                        End If
                    End If

                    Dim loaded As Boolean = ChoiceSet.UpgradeDatabase(Nothing, CType(EmbeddedData.ReadInt32(18756), AccessFlags.ImportMode), EmbeddedData.ReadInt32(18760) <> 0)
                    Return EmbeddedData.ReadInt32(18764) <> 0

                Catch ex As Exception
                    Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Join(InstanceHolder0432.GetFolder(), StringTable.GetString(96599)),
                                                                              CType(EmbeddedData.ReadInt32(18768), MsgBoxStyle),
                                                                              SessionSettings.Value)
                    Return EmbeddedData.ReadInt32(18772) <> 0
                End Try
            End If

            Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(TextFormatter.Concat(StringTable.GetString(99314), ReaderHost.ReadText(txtSearch), StringTable.GetString(96678)),
                                                                      CType(EmbeddedData.ReadInt32(18776), MsgBoxStyle),
                                                                      SessionSettings.Value)
            Return EmbeddedData.ReadInt32(18780) <> 0

        Catch ex As Exception
            MessageBoxHelper.ShowMessage(NickelHolder.Join(StringTable.GetString(99078), InstanceHolder403.GetMessage(ex)),
                                         CType(EmbeddedData.ReadInt32(18784), MsgBoxStyle),
                                         StringTable.GetString(99131))
            InstanceHolder332.Apply(prgStatus, InstanceHolder02.FromValue(EmbeddedData.ReadInt32(18788)))
        End Try
    End Function

End Class
