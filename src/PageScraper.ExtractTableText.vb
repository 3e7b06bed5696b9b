' Parses an HTML page with HtmlAgilityPack and turns each table row into a ContactDetails record,
' which is then handed to SaveContacts. The text is normalized first, and the table rows are found
' through an XPath query. Each row's fields are then read from its cells at positions given by
' EmbeddedData.ReadInt32, and a signature may be cut out of a nested element's inner HTML. The
' method returns the parsed document's markup, or the input text when the work fails. Saving the
' contacts is a side effect of the call, not part of its return value.
Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' Everything after the trace call is inside the outer Try. Because of that, a parsing or
    ''' lookup failure returns html instead of throwing to the caller.
    ''' </summary>
    Public Shared Function ExtractTableText(ByVal html As String) As String
        Dim startIndex As Integer
        Dim endIndex As Integer
        Dim doc As HtmlAgilityPack.HtmlDocument
        Dim resultHtml As String
        Dim contacts As List(Of ContactDetails)
        Dim rows As IEnumerable(Of HtmlNode)
        Dim tables As HtmlNodeCollection
        Dim recordNo As Integer
        Dim rowIndex As Integer
        Dim signature As String
        Dim contact As ContactDetails
        Dim cellIndex As Integer
        Dim markerStart As Integer
        Dim imageNode As HtmlNode
        Dim markerEnd As Integer
        Dim cellText As String

        Sable.Trace(ResourceStrings2.GetString2(785027))
        Try
            contacts = New List(Of ContactDetails)
            ' The parameter is reassigned here, so the normalized text is what gets parsed and
            ' what is returned early or on failure. The original text is returned only if
            ' Normalize itself throws.
            html = DragHandlers.Normalize(html)
            doc = New HtmlAgilityPack.HtmlDocument
            doc.LoadHtml(html)
            ' When nothing matches, HtmlAgilityPack's SelectNodes returns Nothing rather than an
            ' empty collection. In that case the Count check throws, and the outer Catch also
            ' returns html.
            tables = doc.DocumentNode.SelectNodes(ResourceStrings2.GetString2(784281))
            If tables.Count = 0 Then
                Return html
            End If
            ' The rows are gathered from every matched table in document order. The result is a
            ' lazy query, so each Count() or ElementAtOrDefault call below walks the tables again
            ' from the start.
            rows = tables.Descendants(ResourceStrings2.GetString2(478941))
            Try
                startIndex = html.ToString.IndexOf(ResourceStrings2.GetString2(784783))
                ' The search starts at startIndex, so the end marker used is the first one at or
                ' after the start marker.
                endIndex = html.ToString.IndexOf(ResourceStrings2.GetString2(784818), startIndex)
                ' The text between the markers, without the start marker, should convert to an Integer.
                ' If a marker is missing or it doesn't convert, recordNo is left unset and the rows
                ' are still processed.
                recordNo = CInt(Replace(html.ToString.Substring(startIndex, endIndex - startIndex), ResourceStrings2.GetString2(784783), ""))
            Catch ex As Exception
            End Try

            ' Each row has its own Try. If a row has too few cells, ElementAtOrDefault yields
            ' Nothing and reading InnerText throws. That row is skipped without being added, and
            ' the loop moves on to the next row.
            For rowIndex = 0 To rows.Count() - 1
                Try
                    contact = New ContactDetails

                    ' Every field follows the same pattern: it tests one cell's text, then stores
                    ' another cell's trimmed text. Both cell indexes come from EmbeddedData, so
                    ' the column layout lives there rather than in this code. A cell holding only
                    ' spaces passes the test and is stored as an empty string after Trim.
                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(203992)).InnerText <> "" Then
                        contact.Phone = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204008)).InnerText)
                    Else
                        ' Phone is the only field set to an empty string when its cell is empty.
                        ' The other fields keep whatever value New ContactDetails gives them.
                        contact.Phone = ""
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204012)).InnerText <> "" Then
                        contact.Name = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204028)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204032)).InnerText <> "" Then
                        contact.Surname = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204048)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204052)).InnerText <> "" Then
                        contact.TaxNumber = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204068)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204072)).InnerText <> "" Then
                        contact.Email = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204088)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204092)).InnerText <> "" Then
                        contact.Fax = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204108)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204112)).InnerText <> "" Then
                        contact.Website = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204128)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204132)).InnerText <> "" Then
                        contact.City = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204148)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204152)).InnerText <> "" Then
                        contact.District = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204168)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204172)).InnerText <> "" Then
                        contact.Street = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204188)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204192)).InnerText <> "" Then
                        contact.BuildingNo = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204208)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204212)).InnerText <> "" Then
                        contact.PostalCode = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204228)).InnerText)
                    End If

                    If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204232)).InnerText <> "" Then
                        contact.Country = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204248)).InnerText)
                    End If

                    ' This scans the inner elements of one chosen cell for the first element whose
                    ' trimmed text equals a resource string. Exit For stops at that first match,
                    ' so later matches never replace the signature.
                    For cellIndex = 0 To rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204256)).Descendants(ResourceStrings2.GetString2(527627)).Count() - 1
                        If rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204264)).Descendants(ResourceStrings2.GetString2(527627)).ElementAtOrDefault(cellIndex).InnerText <> "" Then
                            cellText = Trim(rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204280)).Descendants(ResourceStrings2.GetString2(527627)).ElementAtOrDefault(cellIndex).InnerText)
                            If cellText = ResourceStrings2.GetString2(784372) Then
                                imageNode = rows.ElementAtOrDefault(rowIndex).Descendants(ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(204292)).Descendants(ResourceStrings2.GetString2(527627)).ElementAtOrDefault(cellIndex)
                                ' Both positions are searched from the start of the same inner
                                ' HTML, so the end marker is not required to follow the start
                                ' marker.
                                markerStart = imageNode.InnerHtml.ToString.IndexOf(ResourceStrings2.GetString2(784385))
                                markerEnd = imageNode.InnerHtml.ToString.IndexOf(ResourceStrings2.GetString2(299818))
                                ' The slice starts a fixed offset past markerStart and is
                                ' shortened by a second offset. For example, with markerStart 10
                                ' and markerEnd 50, it takes 40 characters minus the second
                                ' offset, starting at index 10 plus the first offset. A slice that
                                ' is negative or out of range throws, and the row's Catch then
                                ' drops the whole contact, not just its signature.
                                signature = Replace(Trim(imageNode.InnerHtml.ToString.Substring(markerStart + EmbeddedData.ReadInt32(204296), markerEnd - markerStart - EmbeddedData.ReadInt32(204300))), ResourceStrings2.GetString2(784388), "")
                                contact.Signature = signature
                                Exit For
                            End If
                        End If
                    Next

                    ' A contact reaches the list only if every read above succeeded for its row.
                    contacts.Add(contact)
                Catch ex As Exception
                End Try
            Next

            ' SaveContacts is called even when the list is empty, and its result does not affect
            ' what this method returns.
            Dim saved As Boolean = SaveContacts(Nothing, contacts)
            ' The markup is rebuilt from doc, which this method does not modify. It is
            ' HtmlAgilityPack's serialization of the normalized input rather than the input string
            ' itself.
            resultHtml = doc.DocumentNode.OuterHtml
            Return resultHtml
        Catch ex As Exception
            ' When the check reports an attached debugger, the two calls below run before the
            ' method returns html.
            If PhotoHolder046.IsDebuggerAttached() Then
                AccessFlags.Apply(EmbeddedData.ReadInt32(204312))
                InstanceHolder12.Run()
            End If
            Return html
        End Try
    End Function

End Class
