Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub ReloadRecords(sender As Object, e As EventArgs)
        Try
            Dim Records As DataTable = AppStartup.QueryTable(DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(ResourceStrings2.GetString2(277299), EscapeSqlText(DefaultHolder55.Invoke(ProtectedInstanceHolder007.Apply(beiSelection)))), ResourceStrings2.GetString2(277797))), CType(EmbeddedData.ReadInt32(48124), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(48128))
            InstanceHolder453.Apply(lookupPrimary, Records)
            TargetHost.Apply(lookupPrimary, ResourceStrings2.GetString2(16747))
            ColumnFormatSetter.Apply(lookupPrimary, ResourceStrings2.GetString2(275322))

            Dim selectionText As String = EscapeSqlText(DefaultHolder55.Invoke(ProtectedInstanceHolder007.Apply(beiSelection)))

            If If(SharedHolder048.Invoke(selectionText, "", EmbeddedData.ReadInt32(48132) <> 0) = EmbeddedData.ReadInt32(48136), 1, 0) = EmbeddedData.ReadInt32(48140) Then
                SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270162)), ValueConverter.Invoke(ProtectedInstanceHolder026.Apply(mainGridView, ResourceStrings2.GetString2(19811))))
                SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270169)), ValueConverter.Invoke(ProtectedInstanceHolder026.Apply(mainGridView, ResourceStrings2.GetString2(263325))))
                SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270176)), InstanceHolder162.Invoke(InstanceHolder162.Invoke(ProtectedInstanceHolder026.Apply(mainGridView, ResourceStrings2.GetString2(85392)), ResourceStrings2.GetString2(187037)), ProtectedInstanceHolder026.Apply(mainGridView, ResourceStrings2.GetString2(85392))))
            End If

            If If(SharedHolder048.Invoke(selectionText, "", EmbeddedData.ReadInt32(48144) <> 0) = EmbeddedData.ReadInt32(48148), 1, 0) = EmbeddedData.ReadInt32(48152) Then
                Dim Details As DataTable = AppStartup.QueryTable(DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(ResourceStrings2.GetString2(277866), selectionText), ResourceStrings2.GetString2(35428))), CType(EmbeddedData.ReadInt32(48156), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(48160))

                Dim firstValue As String
                If PhotoHolder117.Apply(SharedInstanceHolder062.Apply(Details)) = EmbeddedData.ReadInt32(48164) Then firstValue = DefaultHolder55.Invoke(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(Details), EmbeddedData.ReadInt32(48168)), EmbeddedData.ReadInt32(48172)))

                If If(SharedHolder048.Invoke(firstValue, "", EmbeddedData.ReadInt32(48176) <> 0) = EmbeddedData.ReadInt32(48180), 1, 0) = EmbeddedData.ReadInt32(48184) Then
                    Dim typeLabel As String
                    Dim selectedValue As String = firstValue
                    Dim firstMatch As Integer
                    If SharedHolder048.Invoke(selectedValue, ResourceStrings2.GetString2(277975), EmbeddedData.ReadInt32(48188) <> 0) <> EmbeddedData.ReadInt32(48192) AndAlso SharedHolder048.Invoke(selectedValue, ResourceStrings2.GetString2(277980), EmbeddedData.ReadInt32(48196) <> 0) <> EmbeddedData.ReadInt32(48200) Then
                        firstMatch = EmbeddedData.ReadInt32(48204)
                    Else
                        firstMatch = EmbeddedData.ReadInt32(48208)
                    End If

                    If (firstMatch And &HFF) <> 0 Then
                        typeLabel = ResourceStrings2.GetString2(277985)
                    ElseIf (If(Not (SharedHolder048.Invoke(selectedValue, ResourceStrings2.GetString2(277996), EmbeddedData.ReadInt32(48212) <> 0) <> EmbeddedData.ReadInt32(48216) AndAlso SharedHolder048.Invoke(selectedValue, ResourceStrings2.GetString2(278001), EmbeddedData.ReadInt32(48220) <> 0) <> EmbeddedData.ReadInt32(48224)), EmbeddedData.ReadInt32(48232), EmbeddedData.ReadInt32(48228)) And &HFF) <> 0 Then
                        typeLabel = ResourceStrings2.GetString2(278006)
                    Else
                        Dim secondMatch As Integer
                        If SharedHolder048.Invoke(selectedValue, ResourceStrings2.GetString2(278017), EmbeddedData.ReadInt32(48236) <> 0) <> EmbeddedData.ReadInt32(48240) AndAlso SharedHolder048.Invoke(selectedValue, ResourceStrings2.GetString2(278022), EmbeddedData.ReadInt32(48244) <> 0) <> EmbeddedData.ReadInt32(48248) Then
                            secondMatch = EmbeddedData.ReadInt32(48252)
                        Else
                            secondMatch = EmbeddedData.ReadInt32(48256)
                        End If

                        If (secondMatch And &HFF) <> 0 Then
                            typeLabel = ResourceStrings2.GetString2(278027)
                        Else
                            typeLabel = firstValue
                        End If
                    End If

                    Dim values As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(48260))
                    values(EmbeddedData.ReadInt32(48264)) = ResourceStrings2.GetString2(278038)
                    values(EmbeddedData.ReadInt32(48268)) = typeLabel
                    values(EmbeddedData.ReadInt32(48272)) = ResourceStrings2.GetString2(278434)
                    values(EmbeddedData.ReadInt32(48276)) = selectionText
                    values(EmbeddedData.ReadInt32(48280)) = ResourceStrings2.GetString2(278519)
                    Details = AppStartup.QueryTable(Cobalt.Invoke(values), CType(EmbeddedData.ReadInt32(48284), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(48288))
                Else
                    Details = AppStartup.QueryTable(TextFormatter.Invoke(ResourceStrings2.GetString2(278556), selectionText, ResourceStrings2.GetString2(278519)), CType(EmbeddedData.ReadInt32(48292), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(48296))
                End If

                InstanceHolder453.Apply(lookupSecondary, Details)
                TargetHost.Apply(lookupSecondary, ResourceStrings2.GetString2(18382))
                ColumnFormatSetter.Apply(lookupSecondary, ResourceStrings2.GetString2(19811))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, SessionSettings.Value)
        End Try
    End Sub

    Private Sub UpdateDetailsOnRowChange(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Try
            Dim View As DevExpress.XtraGrid.Views.Grid.GridView = GridViewCaster.[TryCast](sender)
            Dim relatedType As String = DefaultHolder55.Invoke(ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(18382)))

            If If(SharedHolder048.Invoke(relatedType, "", EmbeddedData.ReadInt32(48300) <> 0) = EmbeddedData.ReadInt32(48304), 1, 0) = EmbeddedData.ReadInt32(48308) Then
                SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270162)), ValueConverter.Invoke(ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(19811))))
                SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270169)), ValueConverter.Invoke(ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(263325))))
                SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270176)), InstanceHolder162.Invoke(InstanceHolder162.Invoke(ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(85392)), ResourceStrings2.GetString2(187037)), ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(85392))))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, SessionSettings.Value)
        End Try
    End Sub

    Private Sub UpdateSummaryOnRowChange(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Try
            Dim View As DevExpress.XtraGrid.Views.Grid.GridView = GridViewCaster.[TryCast](sender)

            SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270190)), ValueConverter.Invoke(ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(19811))))
            SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270197)), ValueConverter.Invoke(ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(263325))))
            SharedHolder119.Apply(TypeHolder73.Apply(ItemBuilder.Apply(ProtectedInstanceHolder061.Apply(InstanceHolder1052.Apply(SharedHolder14.Apply(detailPanel)), ResourceStrings2.GetString2(269583))), ResourceStrings2.GetString2(270232)), InstanceHolder162.Invoke(InstanceHolder162.Invoke(ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(85392)), ResourceStrings2.GetString2(187037)), ProtectedInstanceHolder026.Apply(View, ResourceStrings2.GetString2(85392))))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, SessionSettings.Value)
        End Try
    End Sub

    Private Shared Function EscapeSqlText(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    Private Sub ShowStartupMessage()
        BuildReport(EmbeddedData.ReadInt32(48312))
    End Sub

    Private Sub UpdateBarVisibility(sender As Object, e As EventArgs)
        Select Case CInt(_exportMode) - EmbeddedData.ReadInt32(48316)
            Case 4
                TextSetter.Apply(messageItem, CommandKind.FormatMessage(_message))

            Case 0
                ResetExportView()
                SlotHolder075.Apply(exportBarItem, CType(EmbeddedData.ReadInt32(48320), DevExpress.XtraBars.BarItemVisibility))
        End Select
    End Sub

End Class
