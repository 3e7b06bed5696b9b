' Turns a block of HTML into a list of page entries, fills the dialog's checked list from those
' rows, and returns the page HTML with some rows changed. Each table row is read into a PageEntry
' using one of two cell layouts. Each entry's sequence is checked with a database query, and the
' result decides whether the row becomes a list item or gets an attribute set on its first cell.
' The function then saves all parsed entries, refreshes the dialog once if anything was added, and
' serializes the changed document.
Imports DevExpress.XtraEditors.Controls
Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' Returns Nothing when the table count is wrong, the rewritten HTML on success, and the
    ''' cleaned-up input HTML when any exception escapes the outer Try.
    ''' </summary>
    Public Shared Function ScrapeContent(dialog As FilterDialog, html As String) As String
        Dim document As HtmlAgilityPack.HtmlDocument
        Dim added As Boolean
        Dim pageHtml As String
        Dim rows As IEnumerable(Of HtmlNode)
        Dim tables As HtmlNodeCollection
        Dim entries As List(Of PageEntry)
        Dim y As Integer
        Dim entry As PageEntry
        Dim found As DataTable
        Dim firstCell As Integer
        Dim cellCount As Integer
        Dim sequence As Integer
        Dim i As Integer
        Dim exists As Boolean
        Dim listItem As CheckedListBoxItem
        Dim newItem As CheckedListBoxItem

        kytTakipBaslat(ResourceStrings2.GetString2(795501))
        Try
            entries = New List(Of PageEntry)
            ' The html parameter is reassigned here, so the catch block at the end returns this
            ' replaced and trimmed text rather than the argument as passed in.
            html = Trim(html.Replace(ResourceStrings2.GetString2(479683), ResourceStrings2.GetString2(479696)))

            document = New HtmlAgilityPack.HtmlDocument
            document.LoadHtml(html)
            tables = document.DocumentNode.SelectNodes(ResourceStrings2.GetString2(482587))
            ' Only an exact table count continues; any other count ends the call with Nothing,
            ' which differs from the error path that returns the HTML.
            If Not tables.Count = EmbeddedData.ReadInt32(207940) Then
                Return Nothing
            End If

            ' The list is cleared before any row is read, so after this call it holds only items
            ' from this page; the duplicate check further down only guards within this call.
            dialog.PermitList.Items.Clear()
            ' Rows are gathered from every matched table in document order and indexed by
            ' position, so the loop bounds below apply to the combined sequence.
            rows = tables.Descendants(ResourceStrings2.GetString2(478941))

            For y = EmbeddedData.ReadInt32(207948) To rows.Count - EmbeddedData.ReadInt32(207952)
                entry = New PageEntry
                ' This inner Try makes any failure in a row skip that row only. A missing cell, a
                ' failed number conversion or a rethrown layout error all do this, and such a row
                ' is never added to entries.
                Try
                    ' Rows whose text is blank are neither parsed nor added, but they still reach
                    ' the WriteTo call below.
                    If Not rows(y).InnerText.Trim = "" Then
                        ' Two row layouts are tried. First the sequence is read from a cell
                        ' counted back from the end. If that fails, it is read from a fixed
                        ' cell, and firstCell moves to match. If both fail, the row is
                        ' skipped.
                        Try
                            cellCount = rows(y).Elements(ResourceStrings2.GetString2(478946)).Count
                            sequence = CInt(rows(y).Elements(ResourceStrings2.GetString2(478946))(cellCount - EmbeddedData.ReadInt32(207968)).InnerText.Trim)
                            firstCell = cellCount - EmbeddedData.ReadInt32(207972)
                        Catch ex As Exception
                            Try
                                sequence = CInt(rows(y).Elements(ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(207976)).InnerText.Trim)
                                firstCell = EmbeddedData.ReadInt32(207980)
                            Catch ex2 As Exception
                                ' Setting sequence and then rethrowing does not keep the row,
                                ' because the rethrow lands in the per-row catch and the row is
                                ' dropped.
                                sequence = EmbeddedData.ReadInt32(207984)
                                Throw
                            End Try
                        End Try

                        entry.Sequence = sequence
                        ' IsDraft depends only on which layout fixed firstCell. It is only ever
                        ' set to True, which works because each row gets a fresh PageEntry.
                        If firstCell = EmbeddedData.ReadInt32(207988) Then entry.IsDraft = True
                        ' Each field is read at a fixed offset from firstCell, so both layouts
                        ' share the same offsets once firstCell is set. The same substring is
                        ' stripped from every text field.
                        entry.Block = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(207996)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        entry.Zone = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208000)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        entry.Address = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208004)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        entry.City = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208008)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        entry.Parcel = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208012)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        entry.Title = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208016)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        entry.Sheet = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208020)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        ' Width uses CDbl and Depth uses CDec; if either cell holds text that
                        ' cannot be converted, the whole row is dropped.
                        entry.Width = CDbl(rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208024)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), ""))
                        entry.District = rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208028)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), "")
                        entry.Depth = CDec(rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208032)).InnerText.Trim.Replace(ResourceStrings2.GetString2(35428), ""))

                        ' Walks the child elements of one cell and classifies each non-empty child
                        ' by its trimmed text.
                        For i = EmbeddedData.ReadInt32(208036) To rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208040)).Elements(ResourceStrings2.GetString2(527627)).Count - EmbeddedData.ReadInt32(208044)
                            If Not rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208048)).Elements(ResourceStrings2.GetString2(527627))(i).InnerText = "" Then
                                Select Case rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell + EmbeddedData.ReadInt32(208064)).Elements(ResourceStrings2.GetString2(527627))(i).InnerText.Trim
                                    ' Visual Basic cases do not fall through, so the empty cases
                                    ' here match and do nothing. Of these six strings only the one
                                    ' at the IsOwner case sets a flag.
                                    Case ResourceStrings2.GetString2(527632)
                                    Case ResourceStrings2.GetString2(23141)
                                    Case ResourceStrings2.GetString2(527645)
                                    Case ResourceStrings2.GetString2(102977)
                                    Case ResourceStrings2.GetString2(527676)
                                    Case ResourceStrings2.GetString2(527703)
                                        entry.IsOwner = True
                                    Case ResourceStrings2.GetString2(527758)
                                        entry.IsForeign = True
                                    Case ResourceStrings2.GetString2(527799)
                                    Case ResourceStrings2.GetString2(2334)
                                        entry.IsTenant = True
                                    Case ResourceStrings2.GetString2(527863)
                                    Case ResourceStrings2.GetString2(383035)
                                    Case ResourceStrings2.GetString2(527886)
                                End Select
                            End If
                        Next

                        ' The query text is built by appending the sequence number; the row count
                        ' it returns decides the branch below.
                        found = AppStartup.QueryTable(ResourceStrings2.GetString2(795558) & sequence, CType(EmbeddedData.ReadInt32(208180), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(208184))
                        If found.Rows.Count = EmbeddedData.ReadInt32(208188) Then
                            exists = False
                            ' An item is added only if no existing item has the same Value, so
                            ' repeated sequences on the page give one list entry.
                            For Each listItem In dialog.PermitList.Items
                                If listItem.Value = entry.Sequence Then
                                    exists = True
                                    Exit For
                                End If
                            Next
                            If exists = False Then
                                newItem = New CheckedListBoxItem
                                newItem.CheckState = CType(EmbeddedData.ReadInt32(208212), CheckState)
                                With newItem
                                    .Description = ResourceStrings2.GetString2(795655) & entry.Sequence & ResourceStrings2.GetString2(19826) & entry.Address & ResourceStrings2.GetString2(272940) & entry.City
                                End With
                                newItem.Value = entry.Sequence
                                dialog.PermitList.Items.Add(newItem)
                                ' Recorded so that RefreshList runs once after the loop instead of
                                ' once per item.
                                added = True
                            End If
                        Else
                            ' Rows that fail the count test are not listed; instead an attribute
                            ' is set on their first cell, and it shows up in the HTML returned at
                            ' the end.
                            rows(y).Elements(ResourceStrings2.GetString2(478946))(firstCell).SetAttributeValue(ResourceStrings2.GetString2(453343), ResourceStrings2.GetString2(784687))
                        End If
                        ' Entries are kept for both branches, so SaveEntries receives listed and
                        ' attribute-marked rows alike.
                        entries.Add(entry)
                    End If
                    rows(y).WriteTo()
                Catch ex As Exception
                End Try
            Next

            ' Runs even when no row parsed, in which case it receives an empty list.
            SaveEntries(Nothing, entries)
            If added Then dialog.RefreshList()
            ' The returned markup is the whole document, including every attribute set during the
            ' loop.
            pageHtml = document.DocumentNode.WriteTo()
            Return pageHtml
        Catch ex As Exception
            ' Outside a debugger the error is swallowed silently and the cleaned-up HTML is
            ' returned.
            If Debugger.IsAttached Then
                CommandKind.Signal(EmbeddedData.ReadInt32(208252))
                Stop
            End If
            Return html
        End Try
    End Function
End Class
