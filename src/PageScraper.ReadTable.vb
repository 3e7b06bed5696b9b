Partial Public NotInheritable Class PageScraper
    Public Shared Function ReadTable(ByVal dialog As FilterDialog, ByVal html As String) As String
        Dim document As HtmlAgilityPack.HtmlDocument
        Dim added As Boolean
        Dim r As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Dim tables As HtmlAgilityPack.HtmlNodeCollection
        Dim name As String
        Dim loc As String
        Dim table As DataTable
        Dim code As String
        Dim group As String
        Dim linkId As String
        Dim time As String
        Dim district As String
        Dim pains As String
        Dim gender As String
        Dim found As Boolean
        Dim param As String()
        Try
            html = DragHandlers.Normalize(html)

            SlotHolder085.Clear(UriFactory.GetItems(dialog.CheckList))
            document = ImageHost.Create()
            StripHost.LoadHtml(document, html)
            tables = NodeSelector.SelectNodes(SlotHolder146.GetDocumentNode(document), StringTable.GetString(784281))
            If (If(InstanceHolder87.Count(tables) = EmbeddedData.ReadInt32(202944), 1, 0)) = EmbeddedData.ReadInt32(202948) Then Return html
            r = ProtectedHolder83.Descendants(tables, StringTable.GetString(478941))
            For rowIndex As Integer = EmbeddedData.ReadInt32(202952) To Enumerable.Count(r) - EmbeddedData.ReadInt32(202956) Step EmbeddedData.ReadInt32(203280)
                found = False : gender = "" : name = "" : pains = "" : code = "" : group = "" : time = "" : linkId = ""
                If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(202960))), "", EmbeddedData.ReadInt32(202964) <> 0) = EmbeddedData.ReadInt32(202968), 1, 0)) = EmbeddedData.ReadInt32(202972) Then
                    loc = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(202976))))
                Else
                    loc = ""
                End If
                If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(202980))), "", EmbeddedData.ReadInt32(202984) <> 0) = EmbeddedData.ReadInt32(202988), 1, 0)) = EmbeddedData.ReadInt32(202992) Then
                    gender = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(202996))))
                End If
                If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203000))), "", EmbeddedData.ReadInt32(203004) <> 0) = EmbeddedData.ReadInt32(203008), 1, 0)) = EmbeddedData.ReadInt32(203012) Then
                    name = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203016))))
                End If
                If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203020))), "", EmbeddedData.ReadInt32(203024) <> 0) = EmbeddedData.ReadInt32(203028), 1, 0)) = EmbeddedData.ReadInt32(203032) Then
                    pains = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203036))))
                End If
                If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203040))), "", EmbeddedData.ReadInt32(203044) <> 0) = EmbeddedData.ReadInt32(203048), 1, 0)) = EmbeddedData.ReadInt32(203052) Then
                    code = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203056))))
                End If

                If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203060))), "", EmbeddedData.ReadInt32(203064) <> 0) = EmbeddedData.ReadInt32(203068), 1, 0)) = EmbeddedData.ReadInt32(203072) Then
                    group = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203076))))
                End If
                If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203080))), "", EmbeddedData.ReadInt32(203084) <> 0) = EmbeddedData.ReadInt32(203088), 1, 0)) = EmbeddedData.ReadInt32(203092) Then
                    time = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203096))))
                End If
                For i As Integer = EmbeddedData.ReadInt32(203100) To Enumerable.Count(GlowEffects.Elements(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203104)), StringTable.GetString(527627))) - EmbeddedData.ReadInt32(203108) Step EmbeddedData.ReadInt32(203152)
                    If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203112)), StringTable.GetString(527627)), i)), "", EmbeddedData.ReadInt32(203116) <> 0) = EmbeddedData.ReadInt32(203120), 1, 0)) = EmbeddedData.ReadInt32(203124) Then
                        Dim test As String = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203128)), StringTable.GetString(527627)), i)))
                        If SharedHolder048.Compare(test, StringTable.GetString(784372), EmbeddedData.ReadInt32(203132) <> 0) = EmbeddedData.ReadInt32(203136) Then
                            Dim sign As HtmlAgilityPack.HtmlNode = Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203140)), StringTable.GetString(527627)), i)
                            Dim m As Integer = TypeHolder69.IndexOf(SharedHolder151.ToText(SingletonHolder01.GetHtml(sign)), StringTable.GetString(784385))
                            Dim n As Integer = TypeHolder69.IndexOf(SharedHolder151.ToText(SingletonHolder01.GetHtml(sign)), StringTable.GetString(299818))
                            linkId = TypeHolder78.Replace(TypeHolder106.Trim(StringSlicer.Substring(SharedHolder151.ToText(SingletonHolder01.GetHtml(sign)), m + EmbeddedData.ReadInt32(203144), n - m - EmbeddedData.ReadInt32(203148))), StringTable.GetString(784388), "")
                            Exit For
                        End If
                    End If
                Next
                district = DefaultHolder55.ToText(SharedHolder051.Map((If(SharedHolder048.Compare(gender, "", EmbeddedData.ReadInt32(203156) <> 0) = EmbeddedData.ReadInt32(203160), 1, 0)) = EmbeddedData.ReadInt32(203164), TextFormatter.Concat(StringTable.GetString(784411), gender.Replace("'", "''"), StringTable.GetString(784432)), ""))
                param = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(203168))
                param(EmbeddedData.ReadInt32(203172)) = district
                param(EmbeddedData.ReadInt32(203176)) = StringTable.GetString(784443)
                param(EmbeddedData.ReadInt32(203180)) = name.Replace("'", "''")
                param(EmbeddedData.ReadInt32(203184)) = StringTable.GetString(96991)
                param(EmbeddedData.ReadInt32(203188)) = pains.Replace("'", "''")
                param(EmbeddedData.ReadInt32(203192)) = StringTable.GetString(35428)
                district = Cobalt.Concat(param)
                table = AppStartup.QueryTable(NickelHolder.Concat(StringTable.GetString(784452), district), CType(EmbeddedData.ReadInt32(203196), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(203200))
                If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(203204) Then
                    For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In UriFactory.GetItems(dialog.CheckList)
                        If PopoverHost.ObjectEquals(Heron.GetValue(item), SharedHolder432.Concat(StringTable.GetString(784563), linkId, StringTable.GetString(784572), gender), EmbeddedData.ReadInt32(203208) <> 0) Then
                            found = EmbeddedData.ReadInt32(203212) <> 0
                            Exit For
                        End If
                    Next
                    If (If(found, 1, 0)) = EmbeddedData.ReadInt32(203220) Then
                        Dim newItem As DevExpress.XtraEditors.Controls.CheckedListBoxItem = SpinnerStyles.CreateItem()
                        PhotoHolder097.SetCheckState(newItem, CType(EmbeddedData.ReadInt32(203224), CheckState))
                        param = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(203228))
                        param(EmbeddedData.ReadInt32(203232)) = linkId
                        param(EmbeddedData.ReadInt32(203236)) = StringTable.GetString(784572)
                        param(EmbeddedData.ReadInt32(203240)) = gender
                        param(EmbeddedData.ReadInt32(203244)) = StringTable.GetString(467080)
                        param(EmbeddedData.ReadInt32(203248)) = code
                        PhotoHolder071.SetDescription(newItem, Cobalt.Concat(param))
                        TypeHolder145.SetValue(newItem, SharedHolder432.Concat(StringTable.GetString(784585), name, StringTable.GetString(96991), pains))
                        UndoStacks.Add(UriFactory.GetItems(dialog.CheckList), newItem)
                        added = EmbeddedData.ReadInt32(203252) <> 0
                    End If
                Else
                    If SharedHolder048.Compare(PhotoHolder080.ToText(SingletonHolder32.GetField(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(203256)), StringTable.GetString(784590))), "", EmbeddedData.ReadInt32(203260) <> 0) = EmbeddedData.ReadInt32(203264) Then
                        Dim affected As Integer = AppStartup.ExecuteCommand(SharedHolder432.Concat(StringTable.GetString(784607), TypeHolder78.Replace(linkId, "'", "''"), StringTable.GetString(784670), district), CType(EmbeddedData.ReadInt32(203268), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(203272), "", Nothing, "", DefaultOptions.None)
                    End If
                    SlotHolder053.SetAttributeValue(Enumerable.ElementAtOrDefault(GlowEffects.Elements(Enumerable.ElementAtOrDefault(r, rowIndex), StringTable.GetString(478946)), EmbeddedData.ReadInt32(203276)), StringTable.GetString(453343), StringTable.GetString(784687))
                End If
                ProtectedInstanceHolder032.GetOuterHtml(Enumerable.ElementAtOrDefault(r, rowIndex))
            Next
            If added Then dialog.RefreshItems()
            Return ProtectedInstanceHolder032.GetOuterHtml(SlotHolder146.GetDocumentNode(document))
        Catch ex As Exception
            Return html
        End Try
    End Function
End Class
