Imports DevExpress.XtraEditors

Partial Public NotInheritable Class ConfigurationForm
    Inherits XtraForm

    Private Sub OnSaveClick(ByVal sender As Object, ByVal e As EventArgs)

#Region " VAR DEĞİŞKENLERİ "
        Dim paymentType As String
        Dim attachmentPath As String
        Dim quotedPath As String
        Dim collector As String
        Dim detail As String
        Dim rate As String
        Dim note As String
        Dim commandResult As Integer
        Dim commands() As String
        Dim dueDate As Date
        Dim accountCode As String
        Dim entryForm As DataEntryForm2
#End Region '                                           VARDEĞİŞKENLERİ

        Try

#Region " TAHSİLAT BİLGİ ALANLARI "
            accountCode = DefaultHolder55.Invoke(SharedHolder051.Map(SharedHolder83.Invoke(StreamPoolHost.Apply(Me.AccountCodeEdit), EmbeddedData.ReadInt32(79012), EmbeddedData.ReadInt32(79016) <> 0),
                                                                     InstanceHolder162.Invoke(InstanceHolder162.Invoke(ResourceStrings2.GetString2(35428), StreamPoolHost.Apply(Me.AccountCodeEdit)), ResourceStrings2.GetString2(35428)),
                                                                     ResourceStrings2.GetString2(35431)))
            dueDate = PhotoHolder128.Apply(Me.DueDateEdit)
            note = DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(ReaderHost.Apply(Me.NoteEdit), "", EmbeddedData.ReadInt32(79020) <> 0) = EmbeddedData.ReadInt32(79024), 1, 0) = EmbeddedData.ReadInt32(79028),
                                                              TextFormatter.Invoke(ResourceStrings2.GetString2(35428), TypeHolder78.Apply(ReaderHost.Apply(Me.NoteEdit), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(35428)),
                                                              ResourceStrings2.GetString2(35431)))
            detail = DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(ReaderHost.Apply(Me.DetailEdit), "", EmbeddedData.ReadInt32(79032) <> 0) = EmbeddedData.ReadInt32(79036), 1, 0) = EmbeddedData.ReadInt32(79040),
                                                                TextFormatter.Invoke(ResourceStrings2.GetString2(35428), TypeHolder78.Apply(ReaderHost.Apply(Me.DetailEdit), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(35428)),
                                                                ResourceStrings2.GetString2(35431)))
            rate = DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(ReaderHost.Apply(Me.RateEdit), "", EmbeddedData.ReadInt32(79044) <> 0) = EmbeddedData.ReadInt32(79048), 1, 0) = EmbeddedData.ReadInt32(79052),
                                                              TextFormatter.Invoke(ResourceStrings2.GetString2(35428), TypeHolder78.Apply(ReaderHost.Apply(Me.RateEdit), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(35428)),
                                                              ResourceStrings2.GetString2(35431)))
            collector = InstanceHolder02.Invoke(LightHost.Apply(Me.CollectorEdit))
            paymentType = DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(ReaderHost.Apply(Me.PaymentTypeEdit), "", EmbeddedData.ReadInt32(79056) <> 0) = EmbeddedData.ReadInt32(79060), 1, 0) = EmbeddedData.ReadInt32(79064),
                                                                     TextFormatter.Invoke(ResourceStrings2.GetString2(35428), TypeHolder78.Apply(ReaderHost.Apply(Me.PaymentTypeEdit), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(35428)),
                                                                     ResourceStrings2.GetString2(35431)))
#End Region '                                       TAHSİLAT BİLGİ ALANLARI

            Dim parts As String()

            If (If(SharedHolder048.Invoke(ReaderHost.Apply(Me.AttachmentPathEdit), "", EmbeddedData.ReadInt32(79068) <> 0) = EmbeddedData.ReadInt32(79072), 1, 0) = EmbeddedData.ReadInt32(79076)) Then
                If (If(CommandKind.FileExists(ReaderHost.Apply(Me.AttachmentPathEdit)), 1, 0) = EmbeddedData.ReadInt32(79080)) Then
                    MessageBoxHelper.ShowMessage(NickelHolder.Invoke(ReaderHost.Apply(Me.AttachmentPathEdit), ResourceStrings2.GetString2(366367)), CType(EmbeddedData.ReadInt32(79084), MsgBoxStyle), SessionSettings.Value)
                    GoTo HATA
                End If
            End If

            If SharedHolder048.Invoke(paymentType, "", EmbeddedData.ReadInt32(79088) <> 0) = EmbeddedData.ReadInt32(79092) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(359768), CType(EmbeddedData.ReadInt32(79096), MsgBoxStyle), SessionSettings.Value)
                FjordHolder.Apply(Me.PaymentTypeEdit)
            ElseIf SharedHolder1472.Invoke(dueDate, Vortex.Invoke(ResourceStrings2.GetString2(19924))) < EmbeddedData.ReadInt32(79100) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(363450), CType(EmbeddedData.ReadInt32(79104), MsgBoxStyle), SessionSettings.Value)
                FjordHolder.Apply(Me.DueDateEdit)
            Else

                If (If(SharedHolder048.Invoke(ReaderHost.Apply(Me.AttachmentPathEdit), "", EmbeddedData.ReadInt32(79108) <> 0) = EmbeddedData.ReadInt32(79112), 1, 0) = EmbeddedData.ReadInt32(79116)) Then
                    If (If(SharedHolder048.Invoke(ReaderHost.Apply(Me.AttachmentPathEdit),
                                                  TextFormatter.Invoke(PageScraper.BuildFileStatus(InstanceHolder70.Convert2(StreamPoolHost.Apply(Me.AccountCodeEdit)), CType(EmbeddedData.ReadInt32(79120), PageScraper.ChoiceKind)),
                                                                       ResourceStrings2.GetString2(96400),
                                                                       CommandKind.ExtractPart(ReaderHost.Apply(Me.AttachmentPathEdit))),
                                                  EmbeddedData.ReadInt32(79124) <> 0) = EmbeddedData.ReadInt32(79128), 1, 0) = EmbeddedData.ReadInt32(79132)) Then

                        attachmentPath = PageScraper.ReplaceFileInteractive(ReaderHost.Apply(Me.AttachmentPathEdit), InstanceHolder70.Convert2(StreamPoolHost.Apply(Me.AccountCodeEdit)), CType(EmbeddedData.ReadInt32(79136), PageScraper.ChoiceKind))
                        If SharedHolder048.Invoke(attachmentPath, "", EmbeddedData.ReadInt32(79140) <> 0) = EmbeddedData.ReadInt32(79144) Then
                            GoTo HATA
                        End If

                        Orbit.Apply(Me.AttachmentPathEdit, TextFormatter.Invoke(ExportContext.AuthCredentials.Prefix, ResourceStrings2.GetString2(366412), attachmentPath))

                    Else
                        attachmentPath = ReaderHost.Apply(Me.AttachmentPathEdit)
                    End If
                End If

                If (If(SharedHolder048.Invoke(attachmentPath, "", EmbeddedData.ReadInt32(79148) <> 0) = EmbeddedData.ReadInt32(79152), 1, 0) = EmbeddedData.ReadInt32(79156)) Then
                    quotedPath = TextFormatter.Invoke(ResourceStrings2.GetString2(35428), TypeHolder78.Apply(attachmentPath, ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35428) & ResourceStrings2.GetString2(35428)), ResourceStrings2.GetString2(35428))
                Else
                    quotedPath = ResourceStrings2.GetString2(35431)
                End If

                commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(79160))

                If _recordId < EmbeddedData.ReadInt32(79164) Then
                    Dim commandIndex As Integer = EmbeddedData.ReadInt32(79168)
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(79172))
                    parts(EmbeddedData.ReadInt32(79176)) = ResourceStrings2.GetString2(366435)
                    parts(EmbeddedData.ReadInt32(79180)) = accountCode
                    parts(EmbeddedData.ReadInt32(79184)) = ResourceStrings2.GetString2(36914)
                    parts(EmbeddedData.ReadInt32(79188)) = note
                    parts(EmbeddedData.ReadInt32(79192)) = ResourceStrings2.GetString2(36914)
                    parts(EmbeddedData.ReadInt32(79196)) = detail
                    parts(EmbeddedData.ReadInt32(79200)) = ResourceStrings2.GetString2(36914)
                    parts(EmbeddedData.ReadInt32(79204)) = rate
                    parts(EmbeddedData.ReadInt32(79208)) = ResourceStrings2.GetString2(36914)
                    parts(EmbeddedData.ReadInt32(79212)) = collector
                    parts(EmbeddedData.ReadInt32(79216)) = ResourceStrings2.GetString2(42852)
                    parts(EmbeddedData.ReadInt32(79220)) = CommandKind.FormatDate(dueDate, ResourceStrings2.GetString2(19945))
                    parts(EmbeddedData.ReadInt32(79224)) = ResourceStrings2.GetString2(62809)
                    parts(EmbeddedData.ReadInt32(79228)) = quotedPath
                    parts(EmbeddedData.ReadInt32(79232)) = ResourceStrings2.GetString2(36914)
                    parts(EmbeddedData.ReadInt32(79236)) = paymentType
                    parts(EmbeddedData.ReadInt32(79240)) = ResourceStrings2.GetString2(43269)
                    commands(commandIndex) = Cobalt.Invoke(parts)
                Else
                    Dim commandIndex As Integer = EmbeddedData.ReadInt32(79244)
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(79248))
                    parts(EmbeddedData.ReadInt32(79252)) = ResourceStrings2.GetString2(366635)
                    parts(EmbeddedData.ReadInt32(79256)) = accountCode
                    parts(EmbeddedData.ReadInt32(79260)) = ResourceStrings2.GetString2(366718)
                    parts(EmbeddedData.ReadInt32(79264)) = note
                    parts(EmbeddedData.ReadInt32(79268)) = ResourceStrings2.GetString2(366731)
                    parts(EmbeddedData.ReadInt32(79272)) = detail
                    parts(EmbeddedData.ReadInt32(79276)) = ResourceStrings2.GetString2(366744)
                    parts(EmbeddedData.ReadInt32(79280)) = CommandKind.FormatDate(dueDate, ResourceStrings2.GetString2(19945))
                    parts(EmbeddedData.ReadInt32(79284)) = ResourceStrings2.GetString2(366761)
                    parts(EmbeddedData.ReadInt32(79288)) = paymentType
                    parts(EmbeddedData.ReadInt32(79292)) = ResourceStrings2.GetString2(366784)
                    parts(EmbeddedData.ReadInt32(79296)) = rate
                    parts(EmbeddedData.ReadInt32(79300)) = ResourceStrings2.GetString2(366799)
                    parts(EmbeddedData.ReadInt32(79304)) = collector
                    parts(EmbeddedData.ReadInt32(79308)) = ResourceStrings2.GetString2(366818)
                    parts(EmbeddedData.ReadInt32(79312)) = quotedPath
                    parts(EmbeddedData.ReadInt32(79316)) = ResourceStrings2.GetString2(185115)
                    parts(EmbeddedData.ReadInt32(79320)) = InstanceHolder02.Invoke(_recordId)
                    commands(commandIndex) = Cobalt.Invoke(parts)
                End If

                commandResult = AppStartup.ExecuteCommand(commands(EmbeddedData.ReadInt32(79324)), CType(EmbeddedData.ReadInt32(79328), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(79332), "", Nothing, "", DefaultOptions.Value)

                If commandResult < EmbeddedData.ReadInt32(79336) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(361978), CType(EmbeddedData.ReadInt32(79340), MsgBoxStyle), SessionSettings.Value)
                Else
                    If _recordId < EmbeddedData.ReadInt32(79344) Then
                        _recordId = commandResult
                    End If

                    If AxleHolder.Apply(Me.DueTrackingCheck) And SharedHolder97.Apply(Me.DueTrackingCheck) Then
                        entryForm = New DataEntryForm2(EmbeddedData.ReadInt32(79348), ResourceStrings2.GetString2(358862),
                                                       InstanceHolder70.Convert2(StreamPoolHost.Apply(Me.AccountCodeEdit)),
                                                       _recordId,
                                                       NickelHolder.Invoke(TypeHolder78.Apply(ReaderHost.Apply(Me.PaymentTypeEdit), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(366839)),
                                                       PhotoHolder128.Apply(Me.DueDateEdit)
                                                       )
                        Falcon.Apply(entryForm)
                    End If

                    SharedInstanceHolder053.Apply(Me, CType(EmbeddedData.ReadInt32(79352), DialogResult))
                    SharedHolder042.Apply(Me)
                End If
            End If
HATA:

        Catch ex As Exception
            Dim details As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(79356))
            details(EmbeddedData.ReadInt32(79360)) = Me
            details(EmbeddedData.ReadInt32(79364)) = sender
            details(EmbeddedData.ReadInt32(79368)) = e
            details(EmbeddedData.ReadInt32(79372)) = paymentType
            details(EmbeddedData.ReadInt32(79376)) = attachmentPath
            details(EmbeddedData.ReadInt32(79380)) = quotedPath
            details(EmbeddedData.ReadInt32(79384)) = collector
            details(EmbeddedData.ReadInt32(79388)) = detail
            details(EmbeddedData.ReadInt32(79392)) = rate
            details(EmbeddedData.ReadInt32(79396)) = note
            details(EmbeddedData.ReadInt32(79400)) = commandResult
            details(EmbeddedData.ReadInt32(79404)) = commands
            details(EmbeddedData.ReadInt32(79408)) = dueDate
            details(EmbeddedData.ReadInt32(79412)) = accountCode
            details(EmbeddedData.ReadInt32(79416)) = entryForm
            ErrorReporter.Report(ex, details)
            Throw
        End Try
    End Sub
End Class
