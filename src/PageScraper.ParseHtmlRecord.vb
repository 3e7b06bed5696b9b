Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper

    'Sayfadaki form bilgilerinden kaydı doldurur
    Public Shared Function ParseHtmlRecord(ByVal content As String, ByVal summary As String, ByVal phone As String, Optional ByVal importForm As ImportForm2 = Nothing) As Context
        ' The record is created before the Try so that the Catch block can still reach it. Every
        ' path that succeeds returns this instance. Every early exit and every failure returns
        ' Nothing, so callers must check for Nothing.
        Dim record As New Context

        Try
            ' inputCount is reassigned for each table row, and separators is rebuilt before each
            ' of the three splits further down.
            Dim inputCount As Integer
            Dim separators As Char()

            ' When QuartzHolder.Invoke(importForm) is true, the progress note goes to
            ' Sable.Invoke. Otherwise it is appended to the supplied form.
            If QuartzHolder.Invoke(importForm) Then
                Sable.Invoke(ResourceStrings2.GetString2(785108))
            Else
                importForm.AppendNote(ResourceStrings2.GetString2(785108))
            End If

            ' content is replaced here. If an exception occurs after this line, the check in the
            ' Catch block sees the transformed text; if it occurs before, it sees the text that
            ' was passed in.
            content = DragHandlers.Invoke(content)

            'HTML Datası Çekiliyor
            Dim document As HtmlAgilityPack.HtmlDocument = ImageHost.Invoke()
            ' The HTML fed to the parser is SharedHolder151.Execute(content), not content itself.
            ' It is loaded into the document returned by ImageHost.Invoke.
            StripHost.Execute(document, SharedHolder151.Execute(content))
            Dim nodes As HtmlNodeCollection = NodeSelector.Execute(SlotHolder146.Execute(document), ResourceStrings2.GetString2(785159))

            ' When the count from InstanceHolder87 matches the stored value, the user gets both a
            ' message box and a balloon tip. The method then returns Nothing without reading any
            ' rows.
            If If(InstanceHolder87.Execute(nodes) = EmbeddedData.ReadInt32(204404), 1, 0) = EmbeddedData.ReadInt32(204408) Then
                Dim answer As Boolean = CommandKind.ShowMessage(ResourceStrings2.GetString2(785284), NickelHolder.Invoke(ResourceStrings2.GetString2(479493), content), ExportContext.AuthCredentials.Primary, ExportContext.AuthCredentials.Secondary, Nothing, ErrorHolder.Error)
                Dim shown As Boolean = ShowBalloonTip(ResourceStrings2.GetString2(771771), ResourceStrings2.GetString2(785315), CType(EmbeddedData.ReadInt32(204412), ToolTipIcon), EmbeddedData.ReadInt32(204416), Nothing, ErrorNotificationHolder.ErrorNotification)
                Return Nothing
            End If

            Dim rows As IEnumerable(Of HtmlNode) = ProtectedHolder83.Execute(nodes, ResourceStrings2.GetString2(478941))

            For Each row As HtmlNode In rows
                ' Only rows whose match count equals the stored value are read. Other rows are
                ' skipped entirely.
                inputCount = GlowEffects.Execute(row, ResourceStrings2.GetString2(478946)).Count()

                If inputCount = EmbeddedData.ReadInt32(204420) Then
                    ' The same GlowEffects query runs again to fetch the name and the value at two
                    ' stored positions. ElementAtOrDefault yields Nothing for a position past the
                    ' end instead of throwing.
                    Dim inputName As String = TypeHolder106.Execute(SharedInstanceHolder069.Execute(GlowEffects.Execute(row, ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204424))))
                    Dim inputValue As String = TypeHolder106.Execute(SharedInstanceHolder069.Execute(GlowEffects.Execute(row, ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204428))))

                    'Input değeri varsa
                    If If(SharedHolder048.Invoke(inputValue, "", EmbeddedData.ReadInt32(204432) <> 0) = EmbeddedData.ReadInt32(204436), 1, 0) = EmbeddedData.ReadInt32(204440) Then
                        ' In this ElseIf chain the first matching name wins, so each row fills at
                        ' most one field. A name that matches none of the branches is ignored. If
                        ' a later row has the same name, it overwrites the earlier value.
                        If SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(356570), EmbeddedData.ReadInt32(204444) <> 0) = EmbeddedData.ReadInt32(204448) Then
                            record.ReviewerName = TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(35428), "")
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(400195), EmbeddedData.ReadInt32(204452) <> 0) = EmbeddedData.ReadInt32(204456) Then
                            ' UpdatedOn is the only field here set through Vortex.Invoke rather
                            ' than TypeHolder78.Execute.
                            record.UpdatedOn = Vortex.Invoke(inputValue)
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(263308), EmbeddedData.ReadInt32(204460) <> 0) = EmbeddedData.ReadInt32(204464) Then
                            record.ApplicantName = TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(35428), "")
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(23002), EmbeddedData.ReadInt32(204468) <> 0) = EmbeddedData.ReadInt32(204472) Then
                            record.Note = TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(35428), "")
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(785354), EmbeddedData.ReadInt32(204476) <> 0) = EmbeddedData.ReadInt32(204480) Then
                            ' ParcelNo uses its own pair of arguments for TypeHolder78.Execute,
                            ' unlike the shared pair used for the other text fields.
                            record.ParcelNo = TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(785375), ResourceStrings2.GetString2(785384))
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(19829), EmbeddedData.ReadInt32(204484) <> 0) = EmbeddedData.ReadInt32(204488) Then
                            record.DistrictName = TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(35428), "")
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(400149), EmbeddedData.ReadInt32(204492) <> 0) = EmbeddedData.ReadInt32(204496) Then
                            record.ProjectName = TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(35428), "")
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(785393), EmbeddedData.ReadInt32(204500) <> 0) = EmbeddedData.ReadInt32(204504) Then
                            ' TypeHolder78.Execute is applied six times, with each result feeding
                            ' the next. If the arguments of the passes interact, changing their
                            ' order can change the result. Location below uses the identical
                            ' chain.
                            record.ContractNo = TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(19842), ""), ResourceStrings2.GetString2(43269), ""), ResourceStrings2.GetString2(96991), ""), ResourceStrings2.GetString2(48356), ""), ResourceStrings2.GetString2(411121), ""), ResourceStrings2.GetString2(35428), "")
                        ElseIf SharedHolder048.Invoke(inputName, ResourceStrings2.GetString2(785414), EmbeddedData.ReadInt32(204508) <> 0) = EmbeddedData.ReadInt32(204512) Then
                            record.Location = TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(TypeHolder78.Execute(inputValue, ResourceStrings2.GetString2(19842), ""), ResourceStrings2.GetString2(43269), ""), ResourceStrings2.GetString2(96991), ""), ResourceStrings2.GetString2(48356), ""), ResourceStrings2.GetString2(411121), ""), ResourceStrings2.GetString2(35428), "")
                        End If
                    End If
                End If
            Next

            ' The two tests are joined with And, not AndAlso, so both SharedHolder048 calls always
            ' run. Phone is copied only when both tests pass.
            If (If(SharedHolder048.Invoke(phone, "", EmbeddedData.ReadInt32(204520) <> 0) = EmbeddedData.ReadInt32(204524), 1, 0) = EmbeddedData.ReadInt32(204528)) And (If(SharedHolder048.Invoke(phone, ResourceStrings2.GetString2(479883), EmbeddedData.ReadInt32(204532) <> 0) = EmbeddedData.ReadInt32(204536), 1, 0) = EmbeddedData.ReadInt32(204540)) Then record.Phone = phone

            ' When summary passes both tests, the remaining fields are derived from it. Otherwise
            ' the code falls back to a database lookup keyed on ApplicantName.
            If (If(SharedHolder048.Invoke(summary, "", EmbeddedData.ReadInt32(204544) <> 0) = EmbeddedData.ReadInt32(204548), 1, 0) = EmbeddedData.ReadInt32(204552)) And (If(SharedHolder048.Invoke(summary, ResourceStrings2.GetString2(479883), EmbeddedData.ReadInt32(204556) <> 0) = EmbeddedData.ReadInt32(204560), 1, 0) = EmbeddedData.ReadInt32(204564)) Then
                Dim summaryText As String = SharedHolder151.Execute(summary)
                ' The separator array is created with a stored size, and then one slot is assigned
                ' a stored character. Any slot left unassigned keeps its default character value.
                separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(204568))
                separators(EmbeddedData.ReadInt32(204572)) = ChrW(EmbeddedData.ReadInt32(204576))
                ' The split result is indexed at a stored position. If the split yields too few
                ' parts, an IndexOutOfRangeException is thrown and handled by the Catch block.
                record.ApplicationNo = TypeHolder78.Execute(InstanceHolder773.Execute(summaryText, separators)(EmbeddedData.ReadInt32(204580)), ResourceStrings2.GetString2(456072), "")

                ' summary is converted again rather than reusing summaryText. This gives the
                ' second split its own input string.
                Dim summaryText2 As String = SharedHolder151.Execute(summary)
                separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(204584))
                separators(EmbeddedData.ReadInt32(204588)) = ChrW(EmbeddedData.ReadInt32(204592))
                record.ApplicantAddress = TypeHolder78.Execute(InstanceHolder773.Execute(summaryText2, separators)(EmbeddedData.ReadInt32(204596)), ResourceStrings2.GetString2(785437), "")

                ' This step splits ApplicantAddress, so it depends on the assignment just above
                ' having succeeded.
                Dim addressText As String = SharedHolder151.Execute(record.ApplicantAddress)
                separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(204600))
                separators(EmbeddedData.ReadInt32(204604)) = ChrW(EmbeddedData.ReadInt32(204608))
                Dim addressPart As String = TypeHolder106.Execute(InstanceHolder773.Execute(addressText, separators)(EmbeddedData.ReadInt32(204612)))

                ' Status is computed from DistrictName, which is filled only by the form rows,
                ' together with the address part.
                record.Status = Classify(record.DistrictName, addressPart)
                ' Kind takes the Status just computed, so this line must stay after the line
                ' above.
                record.Kind = Classify(record.ApplicantAddress, EmbeddedData.ReadInt32(204616) <> 0, record.Status)
                ' CheckEntry receives the record and the form, and its return value replaces
                ' record.
                record = CheckEntry(record, importForm)
            Else
                ' The query text is built with TextFormatter.Invoke from ApplicantName, so the row
                ' loop must run first for this lookup to have a name.
                Dim table As DataTable = AppStartup.QueryTable(TextFormatter.Invoke(ResourceStrings2.GetString2(785450), record.ApplicantName, ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(204620), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(204624))

                ' Fields are copied only when the value from PhotoHolder117 equals the stored
                ' number. Otherwise the record is returned without ApplicationNo,
                ' ApplicantAddress, Status or Kind, and CheckEntry is never called.
                If PhotoHolder117.Execute(SharedInstanceHolder062.Execute(table)) = EmbeddedData.ReadInt32(204628) Then
                    record.ApplicationNo = PhotoHolder080.Execute(SingletonHolder32.Execute(ColumnAccessor.Execute(SharedInstanceHolder062.Execute(table), EmbeddedData.ReadInt32(204632)), ResourceStrings2.GetString2(785543)))
                    record.ApplicantAddress = PhotoHolder080.Execute(SingletonHolder32.Execute(ColumnAccessor.Execute(SharedInstanceHolder062.Execute(table), EmbeddedData.ReadInt32(204636)), ResourceStrings2.GetString2(131827)))
                    ' The column value passes through InstanceHolder402.Invoke and is then cast to
                    ' Category. Kind on the next line gets the same treatment with ContentFormat.
                    record.Status = CType(InstanceHolder402.Invoke(PhotoHolder080.Execute(SingletonHolder32.Execute(ColumnAccessor.Execute(SharedInstanceHolder062.Execute(table), EmbeddedData.ReadInt32(204640)), ResourceStrings2.GetString2(399550)))), Category)
                    record.Kind = CType(InstanceHolder402.Invoke(PhotoHolder080.Execute(SingletonHolder32.Execute(ColumnAccessor.Execute(SharedInstanceHolder062.Execute(table), EmbeddedData.ReadInt32(204644)), ResourceStrings2.GetString2(263374)))), ContentFormat)
                    record = CheckEntry(record, importForm)
                End If
            End If

            Return record

        Catch ex As Exception
            ' The exception text is combined with a resource string and appended to the form only
            ' when QuartzHolder.Invoke(importForm) matches the stored value.
            If If(QuartzHolder.Invoke(importForm), 1, 0) = EmbeddedData.ReadInt32(204648) Then importForm.AppendNote(NickelHolder.Invoke(ResourceStrings2.GetString2(785560), InstanceHolder403.Execute(ex)))

            ' CommandKind.Notify and InstanceHolder12.Invoke run only when PhotoHolder046.Invoke
            ' returns true.
            If PhotoHolder046.Invoke() Then
                CommandKind.Notify(EmbeddedData.ReadInt32(204652))
                InstanceHolder12.Invoke()
            End If

            ' When content matches here under the stored CompareMethod, the method returns Nothing
            ' without showing the message box or balloon tip below.
            If SlotHolder011.Invoke(content, ResourceStrings2.GetString2(776439), CType(EmbeddedData.ReadInt32(204656), CompareMethod)) Then
                record.ApplicantName = ResourceStrings2.GetString2(483624)
                Return Nothing
            End If

            ' The error dialog includes content, combined through NickelHolder, and passes both
            ' AuthCredentials values along.
            Dim answer As Boolean = CommandKind.ShowMessage(ResourceStrings2.GetString2(785629), NickelHolder.Invoke(ResourceStrings2.GetString2(479493), content), ExportContext.AuthCredentials.Primary, ExportContext.AuthCredentials.Secondary, Nothing, ErrorHolder.Error)
            Dim shown As Boolean = ShowBalloonTip(ResourceStrings2.GetString2(785660), ResourceStrings2.GetString2(785703), CType(EmbeddedData.ReadInt32(204660), ToolTipIcon), EmbeddedData.ReadInt32(204664), Nothing, ErrorNotificationHolder.ErrorNotification)
            Return Nothing
        End Try
    End Function

End Class
