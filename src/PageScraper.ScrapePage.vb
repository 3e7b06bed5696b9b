Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' Returns the page text whatever happens, so callers get usable output even when parsing or
    ''' database work fails. Along the way it syncs rows scraped from HTML tables into the database
    ''' and into the in-memory table loaded first.
    ''' </summary>
    Public Shared Function ScrapePage(ByVal page As String) As String
        Dim document As HtmlAgilityPack.HtmlDocument
        Dim records As DataTable
        Dim affected As Integer
        Dim nodes As HtmlAgilityPack.HtmlNodeCollection
        Dim found As Boolean
        Dim htmlRows As IEnumerable(Of HtmlAgilityPack.HtmlNode)

        Try
            ' The table is loaded before the page is parsed so that the matching and the final
            ' loop can look up existing records by id.
            records = AppStartup.QueryTable(ResourceStrings2.GetString2(807874), CType(EmbeddedData.ReadInt32(211148), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(211152))
            ' From here on, page holds the transformed text, and that value is what both Return
            ' statements hand back. If an exception is thrown before this line completes, the
            ' caller gets the original argument unchanged.
            page = DragHandlers.Invoke(page)
            document = ImageHost.Invoke()
            StripHost.Apply(document, page)
            ' The nodes selected here drive the outer loop. Each one is treated as a table whose
            ' rows are walked below.
            nodes = NodeSelector.Apply(SlotHolder146.Apply(document), ResourceStrings2.GetString2(785159))

            ' The node count is first compared with one stored value, giving 1 or 0. That result
            ' is then compared with a second value, and on a match the method returns before any
            ' command runs.
            If If(InstanceHolder87.Apply(nodes) = EmbeddedData.ReadInt32(211156), 1, 0) = EmbeddedData.ReadInt32(211160) Then
                Return page
            End If

            ' This command runs once, before any row is processed, so it is not repeated per table
            ' or per row.
            affected = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(808060), CType(EmbeddedData.ReadInt32(211164), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(211168), "", Nothing, "", DefaultOptions.Value)

            For Each tableNode As HtmlAgilityPack.HtmlNode In nodes
                htmlRows = GlowEffects.Apply(tableNode, ResourceStrings2.GetString2(478941))
                ' The start, end offset and step of this loop all come from stored values, so
                ' which rows are visited, for example whether a header row is skipped, depends on
                ' them.
                For rowIndex As Integer = EmbeddedData.ReadInt32(211176) To htmlRows.Count() - EmbeddedData.ReadInt32(211180) Step EmbeddedData.ReadInt32(211332)
                    ' Each row has its own Try, so a bad row (a missing cell, or a date the parser
                    ' rejects) is dropped silently and the loop moves on to the next row.
                    Try
                        Dim cellCount As Integer = GlowEffects.Apply(htmlRows(rowIndex), ResourceStrings2.GetString2(478946)).Count()
                        ' The date and date text are both read before the cell count is checked. A
                        ' row with too few cells therefore throws here and is skipped.
                        Dim itemDate As Date = Vortex.Invoke(TypeHolder78.Apply(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(htmlRows(rowIndex), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(211184)))), ResourceStrings2.GetString2(35428), ""))
                        Dim dateText As String = TypeHolder78.Apply(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(htmlRows(rowIndex), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(211188)))), ResourceStrings2.GetString2(35428), "")
                        Dim description As String
                        Dim itemId As Integer

                        ' The branch depends on how many cells the row has relative to a stored
                        ' base count. For any other difference, neither case runs, so description
                        ' stays Nothing and itemId stays 0, the VB defaults for locals.
                        Select Case cellCount - EmbeddedData.ReadInt32(211192)
                            Case 0
                                description = TypeHolder78.Apply(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(htmlRows(rowIndex), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(211196)))), ResourceStrings2.GetString2(35428), "")
                                ' In this branch the id is a fixed stored value rather than text
                                ' parsed from the row.
                                itemId = EmbeddedData.ReadInt32(211200)
                            Case 1
                                itemId = InstanceHolder402.Invoke(TypeHolder78.Apply(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(htmlRows(rowIndex), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(211204)))), ResourceStrings2.GetString2(35428), ""))
                                description = TypeHolder78.Apply(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(htmlRows(rowIndex), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(211208)))), ResourceStrings2.GetString2(35428), "")
                                ' found starts from one stored flag and switches to another when
                                ' any record's id column equals itemId.
                                found = (EmbeddedData.ReadInt32(211212) <> 0)
                                For tableRowIndex As Integer = EmbeddedData.ReadInt32(211216) To PhotoHolder117.Apply(SharedInstanceHolder062.Apply(records)) - EmbeddedData.ReadInt32(211220) Step EmbeddedData.ReadInt32(211244)
                                    If PopoverHost.Invoke(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(records), tableRowIndex), ResourceStrings2.GetString2(16747)), itemId, (EmbeddedData.ReadInt32(211224) <> 0)) Then
                                        ' When a matching record's other column passes the stored
                                        ' test, its status column is overwritten with a stored
                                        ' value.
                                        If SharedHolder048.Invoke(PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(records), tableRowIndex), ResourceStrings2.GetString2(697327))), ResourceStrings2.GetString2(317469), (EmbeddedData.ReadInt32(211228) <> 0)) = EmbeddedData.ReadInt32(211232) Then RowFieldSetter.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(records), tableRowIndex), ResourceStrings2.GetString2(808121), EmbeddedData.ReadInt32(211236))
                                        found = (EmbeddedData.ReadInt32(211240) <> 0)
                                    End If
                                Next
                                ' The outcome of the scan decides whether a new record is created
                                ' with this id, a stored status value and a fixed text, so later
                                ' rows and the final loop can see it.
                                If If(found, 1, 0) = EmbeddedData.ReadInt32(211248) Then
                                    Dim newRow As DataRow = RowCreator.Apply(records)
                                    RowFieldSetter.Apply(newRow, ResourceStrings2.GetString2(16747), itemId)
                                    RowFieldSetter.Apply(newRow, ResourceStrings2.GetString2(808121), EmbeddedData.ReadInt32(211252))
                                    RowFieldSetter.Apply(newRow, ResourceStrings2.GetString2(697327), ResourceStrings2.GetString2(9196))
                                    ' The new row goes into the same table that was scanned, so a
                                    ' duplicate id further down the page will match it.
                                    SharedHolder1342.Apply(SharedInstanceHolder062.Apply(records), newRow)
                                End If
                        End Select

                        Dim commands() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(211256))
                        Dim statementParts() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(211264))
                        statementParts(EmbeddedData.ReadInt32(211268)) = ResourceStrings2.GetString2(808152)
                        ' The date is formatted with a stored pattern rather than the culture
                        ' default, so the text placed in the statement keeps a consistent shape.
                        statementParts(EmbeddedData.ReadInt32(211272)) = CommandKind.FormatValue(itemDate, ResourceStrings2.GetString2(19945))
                        statementParts(EmbeddedData.ReadInt32(211276)) = ResourceStrings2.GetString2(40244)
                        statementParts(EmbeddedData.ReadInt32(211280)) = TypeHolder78.Apply(dateText, ResourceStrings2.GetString2(35428), "")
                        statementParts(EmbeddedData.ReadInt32(211284)) = ResourceStrings2.GetString2(40244)
                        statementParts(EmbeddedData.ReadInt32(211288)) = InstanceHolder02.Invoke(itemId)
                        statementParts(EmbeddedData.ReadInt32(211292)) = ResourceStrings2.GetString2(40244)
                        statementParts(EmbeddedData.ReadInt32(211296)) = TypeHolder78.Apply(description, ResourceStrings2.GetString2(35428), "")
                        statementParts(EmbeddedData.ReadInt32(211300)) = ResourceStrings2.GetString2(18070)
                        ' The statement is the concatenation of the parts above, alternating fixed
                        ' separators with the date, text, id and description values.
                        commands(EmbeddedData.ReadInt32(211260)) = Cobalt.Invoke(statementParts)
                        affected = AppStartup.ExecuteCommand(commands(EmbeddedData.ReadInt32(211304)), CType(EmbeddedData.ReadInt32(211308), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(211312), "", Nothing, "", DefaultOptions.Value)
                        ' When the count of affected rows is below the stored threshold, the
                        ' failure is logged with the command text and a balloon tip is shown.
                        ' Processing still continues with the next row.
                        If affected < EmbeddedData.ReadInt32(211316) Then
                            CommandKind.LogFailure(ResourceStrings2.GetString2(808294), NickelHolder.Invoke(ResourceStrings2.GetString2(464380), commands(EmbeddedData.ReadInt32(211320))), ExportContext.AuthCredentials.Database, ExportContext.AuthCredentials.Error, commands, ErrorHolder.Error)
                            ShowBalloonTip(
                                ResourceStrings2.GetString2(808345),
                                ResourceStrings2.GetString2(808390),
                                CType(EmbeddedData.ReadInt32(211324), ToolTipIcon),
                                EmbeddedData.ReadInt32(211328),
                                Nothing,
                                ErrorNotificationHolder.ErrorNotification
                            )
                        End If
                    Catch ex As Exception
                    End Try
                Next
            Next

            ' After all pages' rows are handled, each record that passes the status test triggers
            ' one more command, built from its id column.
            For index As Integer = EmbeddedData.ReadInt32(211340) To PhotoHolder117.Apply(SharedInstanceHolder062.Apply(records)) - EmbeddedData.ReadInt32(211344) Step EmbeddedData.ReadInt32(211364)
                If PopoverHost.Invoke(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(records), index), ResourceStrings2.GetString2(808121)), (EmbeddedData.ReadInt32(211348) <> 0), (EmbeddedData.ReadInt32(211352) <> 0)) Then affected = AppStartup.ExecuteCommand(DefaultHolder55.Invoke(InstanceHolder162.Invoke(ResourceStrings2.GetString2(108260), SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(records), index), ResourceStrings2.GetString2(16747)))), CType(EmbeddedData.ReadInt32(211356), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(211360), "", Nothing, "", DefaultOptions.Value)
            Next
            Return page
        Catch ex As Exception
            ' Any failure outside the per-row handler, such as a failed load or parse, ends the
            ' work here but still returns the page.
            Return page
        End Try
    End Function

End Class
