Partial NotInheritable Class CheckedSelectionDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnSaveClick(sender As Object, e As EventArgs)
        Dim noteText As String
        Dim nameText As String
        Dim descriptionText As String
        Dim kindIndex As Integer
        Dim picture As System.Drawing.Image
        Dim summaryText As String
        Dim listName As String
        Dim itemsText As String
        Dim sqlText As String
        Dim groupNames As String
        Dim existing As DataTable
        Dim result As Integer
        Dim index As Integer
        Dim caseTwoValue As String
        Dim caseThreeValue As String

        If SharedHolder048.Invoke(TypeHolder78.Run(ReaderHost.Run(NameEdit), StringTable.GetString(35428), ""), "", EmbeddedData.ReadInt32(13524) <> 0) = EmbeddedData.ReadInt32(13528) Then
            MessageBoxHelper.ShowMessage(StringTable.GetString(60188), CType(EmbeddedData.ReadInt32(13532), MsgBoxStyle), SessionSettings.Value)
        ElseIf LightHost.Run(KindComboBox) < EmbeddedData.ReadInt32(13536) Then
            MessageBoxHelper.ShowMessage(StringTable.GetString(60227), CType(EmbeddedData.ReadInt32(13540), MsgBoxStyle), SessionSettings.Value)
        ElseIf PopoverHost.Invoke(SharedHolder32.Run(GroupsCheckedCombo), "", EmbeddedData.ReadInt32(13544) <> 0) Then
            MessageBoxHelper.ShowMessage(StringTable.GetString(60272), CType(EmbeddedData.ReadInt32(13548), MsgBoxStyle), SessionSettings.Value)
        Else
            If PhotoHolder073.Invoke(SingletonHolder50.Invoke(SharedHolder26.Invoke(SharedHolder32.Run(GroupsCheckedCombo), StringTable.GetString(60305), CType(EmbeddedData.ReadInt32(13552), CompareMethod)))) Then
                ProtectedHolder3.Run(GroupsCheckedCombo, DecimalBoxer.Invoke(SharedHolder32.Run(GroupsCheckedCombo), StringTable.GetString(60322)))
            End If
            If PopoverHost.Invoke(SharedHolder32.Run(ListEdit), "", EmbeddedData.ReadInt32(13556) <> 0) Then
                If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString(60337), CType(EmbeddedData.ReadInt32(13560), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(13564) Then Exit Sub
            End If

            nameText = TypeHolder78.Run(ReaderHost.Run(NameEdit), StringTable.GetString(35428), "")
            descriptionText = TypeHolder78.Run(ReaderHost.Run(DescriptionEdit), StringTable.GetString(35428), "")
            kindIndex = LightHost.Run(KindComboBox)
            listName = DefaultHolder55.Invoke(SharedHolder32.Run(ListEdit))
            groupNames = DefaultHolder55.Invoke(SharedHolder32.Run(GroupsCheckedCombo))
            noteText = TypeHolder78.Run(ReaderHost.Run(NoteEdit), StringTable.GetString(35428), "")
            picture = Ivy.Run(PictureEdit)
            itemsText = ""
            If (SharedHolder048.Invoke(listName, "", EmbeddedData.ReadInt32(13568) <> 0) = EmbeddedData.ReadInt32(13572)) And (If(SharedHolder048.Invoke(_currentListName, "", EmbeddedData.ReadInt32(13576) <> 0) = EmbeddedData.ReadInt32(13580), 1, 0) = EmbeddedData.ReadInt32(13584)) Then listName = _currentListName
            If (SharedHolder048.Invoke(groupNames, "", EmbeddedData.ReadInt32(13588) <> 0) = EmbeddedData.ReadInt32(13592)) And (If(SharedHolder048.Invoke(_currentGroupName, "", EmbeddedData.ReadInt32(13596) <> 0) = EmbeddedData.ReadInt32(13600), 1, 0) = EmbeddedData.ReadInt32(13604)) Then groupNames = _currentGroupName

            Try
                For index = EmbeddedData.ReadInt32(13608) To SharedInstanceHolder058.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo))) - EmbeddedData.ReadInt32(13612) Step EmbeddedData.ReadInt32(14000)
                    If CInt(RetentionRules.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))) = EmbeddedData.ReadInt32(13616) Then
                        Select Case LightHost.Run(KindComboBox)
                            Case 0
                                itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                    InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                        SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13620) <> 0) = EmbeddedData.ReadInt32(13624), 1, 0) = EmbeddedData.ReadInt32(13628), StringTable.GetString(36914), ""),
                                        Heron.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                        StringTable.GetString(60479)),
                                        ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                        StringTable.GetString(60490))))
                            Case 1
                                itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                    InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                        SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13632) <> 0) = EmbeddedData.ReadInt32(13636), 1, 0) = EmbeddedData.ReadInt32(13640), StringTable.GetString(36914), ""),
                                        Heron.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                        StringTable.GetString(60479)),
                                        ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                        StringTable.GetString(60490))))
                            Case 2
                                caseTwoValue = ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))
                                Dim caseTwoFlag As Integer = If(
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(20649), EmbeddedData.ReadInt32(13644) <> 0) = EmbeddedData.ReadInt32(13648) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60493), EmbeddedData.ReadInt32(13652) <> 0) = EmbeddedData.ReadInt32(13656) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(21693), EmbeddedData.ReadInt32(13660) <> 0) = EmbeddedData.ReadInt32(13664) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60504), EmbeddedData.ReadInt32(13668) <> 0) = EmbeddedData.ReadInt32(13672) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60527), EmbeddedData.ReadInt32(13676) <> 0) = EmbeddedData.ReadInt32(13680) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60554), EmbeddedData.ReadInt32(13684) <> 0) = EmbeddedData.ReadInt32(13688) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60581), EmbeddedData.ReadInt32(13692) <> 0) = EmbeddedData.ReadInt32(13696) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60622), EmbeddedData.ReadInt32(13700) <> 0) = EmbeddedData.ReadInt32(13704) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60653), EmbeddedData.ReadInt32(13708) <> 0) = EmbeddedData.ReadInt32(13712) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(20649), EmbeddedData.ReadInt32(13716) <> 0) = EmbeddedData.ReadInt32(13720) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60684), EmbeddedData.ReadInt32(13724) <> 0) = EmbeddedData.ReadInt32(13728) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60709), EmbeddedData.ReadInt32(13732) <> 0) = EmbeddedData.ReadInt32(13736) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60738), EmbeddedData.ReadInt32(13740) <> 0) = EmbeddedData.ReadInt32(13744) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(16911), EmbeddedData.ReadInt32(13748) <> 0) = EmbeddedData.ReadInt32(13752) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(16850), EmbeddedData.ReadInt32(13756) <> 0) = EmbeddedData.ReadInt32(13760) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(31216), EmbeddedData.ReadInt32(13764) <> 0) = EmbeddedData.ReadInt32(13768) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60763), EmbeddedData.ReadInt32(13772) <> 0) = EmbeddedData.ReadInt32(13776) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(31292), EmbeddedData.ReadInt32(13780) <> 0) = EmbeddedData.ReadInt32(13784) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60776), EmbeddedData.ReadInt32(13788) <> 0) = EmbeddedData.ReadInt32(13792) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60803), EmbeddedData.ReadInt32(13796) <> 0) = EmbeddedData.ReadInt32(13800) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60822), EmbeddedData.ReadInt32(13804) <> 0) = EmbeddedData.ReadInt32(13808) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60853), EmbeddedData.ReadInt32(13812) <> 0) = EmbeddedData.ReadInt32(13816) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60870), EmbeddedData.ReadInt32(13820) <> 0) = EmbeddedData.ReadInt32(13824) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(16783), EmbeddedData.ReadInt32(13828) <> 0) = EmbeddedData.ReadInt32(13832) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60893), EmbeddedData.ReadInt32(13836) <> 0) = EmbeddedData.ReadInt32(13840) OrElse
                                    SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(16747), EmbeddedData.ReadInt32(13844) <> 0) = EmbeddedData.ReadInt32(13848),
                                    EmbeddedData.ReadInt32(13856), EmbeddedData.ReadInt32(13852))
                                If (caseTwoFlag And &HFF) <> 0 Then
                                    itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                            SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13860) <> 0) = EmbeddedData.ReadInt32(13864), 1, 0) = EmbeddedData.ReadInt32(13868), StringTable.GetString(36914), ""),
                                            StringTable.GetString(60922)),
                                            Heron.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60479)),
                                            ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60490))))
                                ElseIf SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60927), EmbeddedData.ReadInt32(13872) <> 0) = EmbeddedData.ReadInt32(13876) Then
                                    itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                            SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13880) <> 0) = EmbeddedData.ReadInt32(13884), 1, 0) = EmbeddedData.ReadInt32(13888), StringTable.GetString(36914), ""),
                                            StringTable.GetString(60970)),
                                            StringTable.GetString(60479)),
                                            ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60490))))
                                ElseIf SharedHolder048.Invoke(caseTwoValue, StringTable.GetString(60995), EmbeddedData.ReadInt32(13892) <> 0) = EmbeddedData.ReadInt32(13896) Then
                                    itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                            SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13900) <> 0) = EmbeddedData.ReadInt32(13904), 1, 0) = EmbeddedData.ReadInt32(13908), StringTable.GetString(36914), ""),
                                            StringTable.GetString(61040)),
                                            StringTable.GetString(60479)),
                                            ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60490))))
                                Else
                                    itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                            SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13912) <> 0) = EmbeddedData.ReadInt32(13916), 1, 0) = EmbeddedData.ReadInt32(13920), StringTable.GetString(36914), ""),
                                            Heron.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60479)),
                                            ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60490))))
                                End If
                            Case 3
                                caseThreeValue = ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))
                                Dim caseThreeFlag As Integer = If(
                                    SharedHolder048.Invoke(caseThreeValue, StringTable.GetString(60493), EmbeddedData.ReadInt32(13924) <> 0) = EmbeddedData.ReadInt32(13928) OrElse
                                    SharedHolder048.Invoke(caseThreeValue, StringTable.GetString(20649), EmbeddedData.ReadInt32(13932) <> 0) = EmbeddedData.ReadInt32(13936) OrElse
                                    SharedHolder048.Invoke(caseThreeValue, StringTable.GetString(48433), EmbeddedData.ReadInt32(13940) <> 0) = EmbeddedData.ReadInt32(13944) OrElse
                                    SharedHolder048.Invoke(caseThreeValue, StringTable.GetString(16747), EmbeddedData.ReadInt32(13948) <> 0) = EmbeddedData.ReadInt32(13952),
                                    EmbeddedData.ReadInt32(13960), EmbeddedData.ReadInt32(13956))
                                If (caseThreeFlag And &HFF) <> 0 Then
                                    itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                            SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13964) <> 0) = EmbeddedData.ReadInt32(13968), 1, 0) = EmbeddedData.ReadInt32(13972), StringTable.GetString(36914), ""),
                                            StringTable.GetString(61067)),
                                            Heron.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60479)),
                                            ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60490))))
                                Else
                                    itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                            SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13976) <> 0) = EmbeddedData.ReadInt32(13980), 1, 0) = EmbeddedData.ReadInt32(13984), StringTable.GetString(36914), ""),
                                            Heron.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60479)),
                                            ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                            StringTable.GetString(60490))))
                                End If
                            Case 4
                                itemsText = DefaultHolder55.Invoke(DecimalBoxer.Invoke(itemsText,
                                    InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                                        SharedHolder051.Map(If(SharedHolder048.Invoke(itemsText, "", EmbeddedData.ReadInt32(13988) <> 0) = EmbeddedData.ReadInt32(13992), 1, 0) = EmbeddedData.ReadInt32(13996), StringTable.GetString(36914), ""),
                                        Heron.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                        StringTable.GetString(60479)),
                                        ItemReader.Run(InstanceHolder024.Run(SlotHolder082.Run(ProtectedInstanceHolder060.Run(GroupsCheckedCombo)), index))),
                                        StringTable.GetString(60490))))
                        End Select
                    End If
                Next

                Select Case LightHost.Run(KindComboBox)
                    Case 0
                        summaryText = TextFormatter.Invoke(StringTable.GetString(61072), itemsText, StringTable.GetString(61087))
                    Case 1
                        summaryText = TextFormatter.Invoke(StringTable.GetString(61072), itemsText, StringTable.GetString(61138))
                    Case 2
                        If If(SlotHolder011.Invoke(itemsText, StringTable.GetString(61195), CType(EmbeddedData.ReadInt32(14004), CompareMethod)), 1, 0) = EmbeddedData.ReadInt32(14008) Then itemsText = NickelHolder.Invoke(itemsText, StringTable.GetString(61204))
                        summaryText = TextFormatter.Invoke(StringTable.GetString(61072), itemsText, StringTable.GetString(61215))
                    Case 3
                        If If(SlotHolder011.Invoke(itemsText, StringTable.GetString(61195), CType(EmbeddedData.ReadInt32(14012), CompareMethod)), 1, 0) = EmbeddedData.ReadInt32(14016) Then itemsText = NickelHolder.Invoke(itemsText, StringTable.GetString(61363))
                        summaryText = TextFormatter.Invoke(StringTable.GetString(61072), itemsText, StringTable.GetString(61374))
                    Case 4
                        summaryText = TextFormatter.Invoke(StringTable.GetString(61072), itemsText, StringTable.GetString(61586))
                End Select

                existing = AppStartup.QueryTable(SharedHolder432.Invoke(StringTable.GetString(62442), nameText, StringTable.GetString(62531), InstanceHolder02.Invoke(_recordId)), CType(EmbeddedData.ReadInt32(14020), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(14024))
                If PhotoHolder117.Run(SharedInstanceHolder062.Run(existing)) > EmbeddedData.ReadInt32(14028) Then
                    MessageBoxHelper.ShowMessage(NickelHolder.Invoke(nameText, StringTable.GetString(62552)), CType(EmbeddedData.ReadInt32(14032), MsgBoxStyle), SessionSettings.Value)
                    Exit Sub
                End If

                If _recordId < EmbeddedData.ReadInt32(14036) Then
                    sqlText = DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                        NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(
                        NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(
                            StringTable.GetString(62601), nameText),
                            StringTable.GetString(40244)),
                            InstanceHolder02.Invoke(kindIndex)),
                            StringTable.GetString(40244)),
                            descriptionText),
                            StringTable.GetString(40244)),
                            TypeHolder78.Run(summaryText, StringTable.GetString(35428), StringTable.GetString(19826))),
                            StringTable.GetString(40244)),
                            TypeHolder78.Run(listName, StringTable.GetString(35428), StringTable.GetString(19826))),
                            StringTable.GetString(40244)),
                            noteText),
                            StringTable.GetString(40244)),
                            TypeHolder78.Run(groupNames, StringTable.GetString(35428), StringTable.GetString(19826))),
                            StringTable.GetString(62809)),
                        SharedHolder051.Map(If(QuartzHolder.Invoke(picture), 1, 0) = EmbeddedData.ReadInt32(14040), StringTable.GetString(62814), StringTable.GetString(35431))),
                        StringTable.GetString(43269)))
                Else
                    sqlText = DefaultHolder55.Invoke(
                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                        InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(
                            StringTable.GetString(62825), SharedHolder051.Map(If(QuartzHolder.Invoke(picture), 1, 0) = EmbeddedData.ReadInt32(14044), StringTable.GetString(62814), StringTable.GetString(35431))),
                            StringTable.GetString(62898)),
                            nameText),
                            StringTable.GetString(62915)),
                            kindIndex),
                            StringTable.GetString(62940)),
                            descriptionText),
                            StringTable.GetString(62961)),
                            TypeHolder78.Run(summaryText, StringTable.GetString(35428), StringTable.GetString(19826))),
                            StringTable.GetString(62980)),
                            TypeHolder78.Run(listName, StringTable.GetString(35428), StringTable.GetString(19826))),
                            StringTable.GetString(63003)),
                            noteText),
                            StringTable.GetString(63032)),
                            TypeHolder78.Run(groupNames, StringTable.GetString(35428), StringTable.GetString(19826))),
                            StringTable.GetString(40374)),
                            _recordId))
                End If

                result = AppStartup.ExecuteCommand(sqlText, CType(EmbeddedData.ReadInt32(14048), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(14052), DefaultHolder55.Invoke(SharedHolder051.Map(If(QuartzHolder.Invoke(picture), 1, 0) = EmbeddedData.ReadInt32(14056), StringTable.GetString(62814), "")), AccessFlags.ImageToBytes(picture, EmbeddedData.ReadInt32(14060) <> 0, StringTable.GetString(63057), ImageFormatHolder.Format), "", DefaultOptions.Value)
                If result < EmbeddedData.ReadInt32(14064) Then
                    MessageBoxHelper.ShowMessage(StringTable.GetString(40251), CType(EmbeddedData.ReadInt32(14068), MsgBoxStyle), SessionSettings.Value)
                    Exit Sub
                End If
                If _recordId < EmbeddedData.ReadInt32(14072) Then InstanceHolder332.Run(IdEdit, InstanceHolder02.Invoke(result))
                SharedInstanceHolder053.Run(Me, CType(EmbeddedData.ReadInt32(14076), DialogResult))
                SharedHolder042.Run(Me)
            Catch ex As Exception
                MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
            End Try
        End If
    End Sub

End Class
