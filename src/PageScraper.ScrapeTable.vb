' Parses an HTML page of contact rows into ContactDetails records and merges them into the form's
' ContactList. ScrapeTable cleans the input text, loads it into an HtmlAgilityPack document,
' selects tables and their rows, and reads each row's cells into a record. Each record goes into a
' per-call list and, depending on a name check, into the ContactList held on the form. It also
' reads an expected total from the page text, compares it with the size of ContactList, and sets
' the form's Step and Indicator from the result. It returns the re-serialized document on the
' normal path, the cleaned input on early exit or failure, or a stored string on the target-name
' paths.
Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' e supplies the Navigator, ContactList, Indicator, Step and note log that the method reads
    ''' and changes. str is the raw page text. It is reassigned once cleaned, so every later Return
    ''' str hands back the cleaned text, not the caller's original.
    ''' </summary>
    Public Shared Function ScrapeTable(e As ImportForm2, str As String) As String
        Dim targetName As String
        Dim targetFound As Boolean
        Dim startIndex, endIndex As Integer
        Dim doc As HtmlAgilityPack.HtmlDocument
        Dim result As String
        Dim rows As List(Of ContactDetails)
        Dim tableRows As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Dim tables As HtmlAgilityPack.HtmlNodeCollection
        Dim expectedCount As Integer
        Dim signature As String
        Dim item As ContactDetails
        Dim alreadyExists As Boolean
        Dim sigStart, sigEnd As Integer
        Dim cellNode As HtmlAgilityPack.HtmlNode
        Dim existing As ContactDetails
        Dim cellText As String

        Try

            ' The same stored message goes either to Sable or to the form's notes, depending on
            ' QuartzHolder.Check(e).
            If QuartzHolder.Check(e) Then
                Sable.Write(StringTable.GetString(784718))
            Else
                e.AppendNote(StringTable.GetString(784718))
            End If

            ' targetName is set only when the navigator's owner equals a stored value. Otherwise
            ' it keeps the VB default of Nothing, and every later targetName test works on that.
            If CInt(e.Navigator.Owner) = EmbeddedData.ReadInt32(203400) Then targetName = e.Navigator.Path

            rows = MeasureUnits.CreateList()

            ' Cleaning happens before parsing, and str is overwritten. Both the document and the
            ' expected-count search below see only the cleaned text.
            str = DragHandlers.Clean(str)

            doc = ImageHost.CreateDocument()
            StripHost.Load(doc, str)

            ' The selection runs from the document root, so matching tables anywhere in the page
            ' are collected.
            tables = NodeSelector.SelectNodes(SlotHolder146.GetRoot(doc), StringTable.GetString(784281))

            ' When the table count meets this stored condition, the method returns before anything
            ' touches ContactList, Step or Indicator.
            If If(InstanceHolder87.Count(tables) = EmbeddedData.ReadInt32(203404), 1, 0) = EmbeddedData.ReadInt32(203408) Then
                Return str
            End If

            ' Rows are the descendant nodes of all selected tables that match a stored name,
            ' flattened into one sequence. Rows from several tables are handled in document order
            ' as one list.
            tableRows = ProtectedHolder83.Descendants(tables, StringTable.GetString(478941))

            startIndex = TypeHolder69.IndexOf(SharedHolder151.Prepare(str), StringTable.GetString(784783))
            endIndex = SharedHolder025.IndexOfFrom(SharedHolder151.Prepare(str), StringTable.GetString(784818), startIndex)
            expectedCount = InstanceHolder402.ToInteger(TypeHolder78.Replace(StringSlicer.Slice(SharedHolder151.Prepare(str), startIndex, endIndex - startIndex), StringTable.GetString(784783), ""))

            ' Each pass builds one ContactDetails from one row. The Try around the body means that
            ' an exception while reading a row drops only that row, and the loop continues with
            ' the next one.
            For i As Integer = EmbeddedData.ReadInt32(203412) To tableRows.Count() - EmbeddedData.ReadInt32(203416) Step EmbeddedData.ReadInt32(203776)
                Try
                    item = New ContactDetails()
                    alreadyExists = False

                    ' Each field follows the same pattern: test the text of one child cell against
                    ' "", then store the tidied text of a child cell. The test and the read each
                    ' take their own stored index. ElementAtOrDefault gives Nothing rather than
                    ' throwing when a row has fewer children.
                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203420))), "", EmbeddedData.ReadInt32(203424) <> 0) = EmbeddedData.ReadInt32(203428), 1, 0) = EmbeddedData.ReadInt32(203432) Then
                        item.Phone = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203436))))
                    Else
                        ' Phone is the only field set to "" explicitly when its test fails. Every
                        ' other field below keeps whatever a new ContactDetails starts with.
                        item.Phone = ""
                    End If

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203440))), "", EmbeddedData.ReadInt32(203444) <> 0) = EmbeddedData.ReadInt32(203448), 1, 0) = EmbeddedData.ReadInt32(203452) Then item.Name = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203456))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203460))), "", EmbeddedData.ReadInt32(203464) <> 0) = EmbeddedData.ReadInt32(203468), 1, 0) = EmbeddedData.ReadInt32(203472) Then item.Surname = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203476))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203480))), "", EmbeddedData.ReadInt32(203484) <> 0) = EmbeddedData.ReadInt32(203488), 1, 0) = EmbeddedData.ReadInt32(203492) Then item.TaxNumber = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203496))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203500))), "", EmbeddedData.ReadInt32(203504) <> 0) = EmbeddedData.ReadInt32(203508), 1, 0) = EmbeddedData.ReadInt32(203512) Then item.Email = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203516))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203520))), "", EmbeddedData.ReadInt32(203524) <> 0) = EmbeddedData.ReadInt32(203528), 1, 0) = EmbeddedData.ReadInt32(203532) Then item.Fax = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203536))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203540))), "", EmbeddedData.ReadInt32(203544) <> 0) = EmbeddedData.ReadInt32(203548), 1, 0) = EmbeddedData.ReadInt32(203552) Then item.Website = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203556))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203560))), "", EmbeddedData.ReadInt32(203564) <> 0) = EmbeddedData.ReadInt32(203568), 1, 0) = EmbeddedData.ReadInt32(203572) Then item.City = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203576))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203580))), "", EmbeddedData.ReadInt32(203584) <> 0) = EmbeddedData.ReadInt32(203588), 1, 0) = EmbeddedData.ReadInt32(203592) Then item.District = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203596))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203600))), "", EmbeddedData.ReadInt32(203604) <> 0) = EmbeddedData.ReadInt32(203608), 1, 0) = EmbeddedData.ReadInt32(203612) Then item.Street = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203616))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203620))), "", EmbeddedData.ReadInt32(203624) <> 0) = EmbeddedData.ReadInt32(203628), 1, 0) = EmbeddedData.ReadInt32(203632) Then item.BuildingNo = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203636))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203640))), "", EmbeddedData.ReadInt32(203644) <> 0) = EmbeddedData.ReadInt32(203648), 1, 0) = EmbeddedData.ReadInt32(203652) Then item.PostalCode = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203656))))

                    If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203660))), "", EmbeddedData.ReadInt32(203664) <> 0) = EmbeddedData.ReadInt32(203668), 1, 0) = EmbeddedData.ReadInt32(203672) Then item.Country = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203676))))

                    ' The name match runs only when targetName passes this test. targetFound is
                    ' assigned only here, so once set it keeps its value for the rest of the call.
                    If If(SharedHolder048.Compare(targetName, "", EmbeddedData.ReadInt32(203680) <> 0) = EmbeddedData.ReadInt32(203684), 1, 0) = EmbeddedData.ReadInt32(203688) Then
                        If SharedHolder048.Compare(item.Name, targetName, EmbeddedData.ReadInt32(203692) <> 0) = EmbeddedData.ReadInt32(203696) Then targetFound = EmbeddedData.ReadInt32(203700) <> 0
                    End If

                    ' The inner loop walks the child nodes of one chosen cell and looks for the
                    ' first whose tidied text equals a stored string. Exit For stops at that first
                    ' match, so later matching children never overwrite Signature.
                    For j As Integer = EmbeddedData.ReadInt32(203704) To GlowEffects.Children(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203708)), StringTable.GetString(527627)).Count() - EmbeddedData.ReadInt32(203712) Step EmbeddedData.ReadInt32(203756)
                        If If(SharedHolder048.Compare(SharedInstanceHolder069.GetText(GlowEffects.Children(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203716)), StringTable.GetString(527627)).ElementAtOrDefault(j)), "", EmbeddedData.ReadInt32(203720) <> 0) = EmbeddedData.ReadInt32(203724), 1, 0) = EmbeddedData.ReadInt32(203728) Then
                            cellText = TypeHolder106.Tidy(SharedInstanceHolder069.GetText(GlowEffects.Children(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203732)), StringTable.GetString(527627)).ElementAtOrDefault(j)))
                            If SharedHolder048.Compare(cellText, StringTable.GetString(784372), EmbeddedData.ReadInt32(203736) <> 0) = EmbeddedData.ReadInt32(203740) Then
                                cellNode = GlowEffects.Children(GlowEffects.Children(tableRows.ElementAtOrDefault(i), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203744)), StringTable.GetString(527627)).ElementAtOrDefault(j)
                                ' The signature lies between two markers in that child's HTML.
                                ' With sigStart 5 and sigEnd 40, the slice begins the first stored
                                ' offset after 5. Its length is 35 minus the second offset, so
                                ' both markers' widths are skipped. The result is tidied and a
                                ' stored substring is removed.
                                sigStart = TypeHolder69.IndexOf(SharedHolder151.Prepare(SingletonHolder01.GetHtml(cellNode)), StringTable.GetString(784385))
                                sigEnd = TypeHolder69.IndexOf(SharedHolder151.Prepare(SingletonHolder01.GetHtml(cellNode)), StringTable.GetString(299818))
                                signature = TypeHolder78.Replace(TypeHolder106.Tidy(StringSlicer.Slice(SharedHolder151.Prepare(SingletonHolder01.GetHtml(cellNode)), sigStart + EmbeddedData.ReadInt32(203748), sigEnd - sigStart - EmbeddedData.ReadInt32(203752))), StringTable.GetString(784388), "")
                                item.Signature = signature
                                Exit For
                            End If
                        End If
                    Next

                    alreadyExists = False
                    ' Duplicates are judged by Name alone. The scan stops at the first ContactList
                    ' entry whose name matches.
                    For Each existing In e.ContactList
                        If SharedHolder048.Compare(existing.Name, item.Name, EmbeddedData.ReadInt32(203760) <> 0) = EmbeddedData.ReadInt32(203764) Then
                            alreadyExists = EmbeddedData.ReadInt32(203768) <> 0
                            Exit For
                        End If
                    Next

                    ' rows receives every parsed record, whatever the duplicate check finds.
                    ' ContactList receives it only when alreadyExists meets the stored condition.
                    ' rows therefore counts this page only, and ContactList accumulates across
                    ' calls.
                    ExportFormats.Add(rows, item)
                    If If(alreadyExists, 1, 0) = EmbeddedData.ReadInt32(203772) Then ExportFormats.Add(e.ContactList, item)
                Catch ex As Exception
                End Try
            Next

            ' This target-name exit comes before the count checks. Here e.Step is left unchanged
            ' and a stored string is returned instead of HTML.
            If If(SharedHolder048.Compare(targetName, "", EmbeddedData.ReadInt32(203780) <> 0) = EmbeddedData.ReadInt32(203784), 1, 0) = EmbeddedData.ReadInt32(203788) And targetFound Then
                ProtectedInstanceHolder037.SetValue(e.Indicator, EmbeddedData.ReadInt32(203792))
                PhotoHolder127.SetEnabled(e.Indicator, EmbeddedData.ReadInt32(203796) <> 0)
                PrinterQueues.Start(e.Indicator)
                Return StringTable.GetString(784821)
            End If

            ' The count compared is the whole ContactList, including entries added by earlier
            ' calls, against the total read from this page's text.
            If SelectionModels.Count(e.ContactList) = expectedCount Then
                ' Even when the counts agree, the target-name test can show a message and return a
                ' stored string before Step and Indicator are updated.
                If If(SharedHolder048.Compare(targetName, "", EmbeddedData.ReadInt32(203800) <> 0) = EmbeddedData.ReadInt32(203804), 1, 0) = EmbeddedData.ReadInt32(203808) And If(targetFound, 1, 0) = EmbeddedData.ReadInt32(203812) Then
                    MessageBoxHelper.ShowMessage(StringTable.GetString(784836), CType(EmbeddedData.ReadInt32(203816), MsgBoxStyle), StringTable.GetString(470158))
                    Return StringTable.GetString(784895)
                End If
                ' Each outcome sets Step to a stored CellStatus and then sets, enables and starts
                ' the Indicator in that order.
                e.[Step] = CType(EmbeddedData.ReadInt32(203820), CellStatus)
                ProtectedInstanceHolder037.SetValue(e.Indicator, EmbeddedData.ReadInt32(203824))
                PhotoHolder127.SetEnabled(e.Indicator, EmbeddedData.ReadInt32(203828) <> 0)
                PrinterQueues.Start(e.Indicator)
            Else
                ' When the totals differ, the branch depends only on how many records this page
                ' produced, not on the size of ContactList.
                If SelectionModels.Count(rows) = EmbeddedData.ReadInt32(203832) Then
                    e.[Step] = CType(EmbeddedData.ReadInt32(203836), CellStatus)
                    ProtectedInstanceHolder037.SetValue(e.Indicator, EmbeddedData.ReadInt32(203840))
                    PhotoHolder127.SetEnabled(e.Indicator, EmbeddedData.ReadInt32(203844) <> 0)
                    PrinterQueues.Start(e.Indicator)
                Else
                    e.[Step] = CType(EmbeddedData.ReadInt32(203848), CellStatus)
                    ProtectedInstanceHolder037.SetValue(e.Indicator, EmbeddedData.ReadInt32(203852))
                    PhotoHolder127.SetEnabled(e.Indicator, EmbeddedData.ReadInt32(203856) <> 0)
                    PrinterQueues.Start(e.Indicator)
                End If
            End If

            ' The returned HTML is the parsed document serialized again, not the str text.
            result = ProtectedInstanceHolder032.GetHtml(SlotHolder146.GetRoot(doc))
            Return result

        Catch ex As Exception
            ' The note joins a stored prefix with the exception's message.
            If If(QuartzHolder.Check(e), 1, 0) = EmbeddedData.ReadInt32(203860) Then e.AppendNote(NickelHolder.Join(StringTable.GetString(784916), InstanceHolder403.GetMessage(ex)))
            If PhotoHolder046.Check() Then
                AccessFlags.Apply(EmbeddedData.ReadInt32(203864))
                InstanceHolder12.Run()
            End If
            Return str
        End Try

    End Function

End Class
