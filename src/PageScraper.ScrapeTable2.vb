' Scrapes a listing page. The incoming HTML is passed through a helper, loaded into an
' HtmlAgilityPack document, and its selected rows are read cell by cell into Report objects. Each
' Report is added both to a local list and to form.Reports. The page's stated total is cut from
' the raw text between two markers and compared with the count of form.Reports, which sets the
' form's Step and the state of its Next and Import buttons. The shared _lastRefresh field links
' calls: a later call can use it as the date cutoff, and it is written only when the two counts
' match.
Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper

    Public Shared Function ScrapeTable2(form As ImportForm2, html As String) As String
        Dim startPos As Integer
        Dim endPos As Integer
        Dim document As HtmlAgilityPack.HtmlDocument
        Dim resultHtml As String
        Dim reports As List(Of Report)
        Dim rows As IEnumerable(Of HtmlNode)
        Dim cutoffDate As Date
        Dim headerNodes As HtmlNodeCollection
        Dim expectedCount As Integer
        Dim startNumber As Integer
        Dim i As Integer
        Dim entry As Report
        Try
            ' The same resource string is sent as a note either through Sable or through
            ' form.AppendNote, depending on the QuartzHolder check of the form.
            If QuartzHolder.Invoke(form) Then
                Sable.Invoke(ResourceStrings2.GetString2(795842))
            Else
                form.AppendNote(ResourceStrings2.GetString2(795842))
            End If
            reports = SharedHolder1410.Invoke()
            cutoffDate = Vortex.Invoke(ResourceStrings2.GetString2(18184))
            ' html is reassigned here, so every later Return html, including the one in the Catch
            ' block, gives back this transformed text rather than the caller's input.
            html = DragHandlers.Invoke(html)
            document = ImageHost.Invoke()
            StripHost.Call(document, html)
            headerNodes = NodeSelector.Call(SlotHolder146.Call(document), ResourceStrings2.GetString2(795925))
            ' When the count of selected nodes gives the embedded match value, the page is
            ' returned without any rows being scraped or the form being changed.
            If (If(InstanceHolder87.Call(headerNodes) = EmbeddedData.ReadInt32(208604), 1, 0)) = EmbeddedData.ReadInt32(208608) Then
                Return html
            End If
            startPos = TypeHolder69.Call(SharedHolder151.Call(html), ResourceStrings2.GetString2(784783))
            ' The end-marker search starts at startPos, so the marker is found after the start
            ' marker, and endPos - startPos is the length of the text that holds the page's total.
            endPos = SharedHolder025.Call(SharedHolder151.Call(html), ResourceStrings2.GetString2(784818), startPos)
            ' expectedCount is converted from that slice after a call given the start marker and
            ' an empty string, and it is the target compared with form.Reports at the end.
            expectedCount = InstanceHolder402.Invoke(TypeHolder78.Call(RowValueConverter.Call(SharedHolder151.Call(html), startPos, endPos - startPos), ResourceStrings2.GetString2(784783), ""))
            rows = ProtectedHolder83.Call(headerNodes, ResourceStrings2.GetString2(478941)).ToList()
            ' The mode-specific cutoff changes below apply only when there are more rows than an
            ' embedded threshold; otherwise cutoffDate keeps the value set before parsing.
            If rows.Count() > EmbeddedData.ReadInt32(208612) Then
                If form.Navigator.Mode = EmbeddedData.ReadInt32(208616) Then
                    ' In this mode, the stored _lastRefresh becomes the cutoff only when its
                    ' comparison with a fresh date is above an embedded threshold; otherwise the
                    ' navigator's Total is read instead.
                    If SharedHolder1472.Invoke(_lastRefresh, Vortex.Invoke(ResourceStrings2.GetString2(796000))) > EmbeddedData.ReadInt32(208620) Then
                        cutoffDate = _lastRefresh
                    Else
                        startNumber = InstanceHolder402.Invoke(form.Navigator.Total)
                    End If
                ElseIf form.Navigator.Mode = EmbeddedData.ReadInt32(208624) Then
                    ' In the other mode, the cutoff is taken from form.Parameters.
                    cutoffDate = SharedHolder021.Invoke(NettleHolder.Call(form.Parameters, EmbeddedData.ReadInt32(208628), ResourceStrings2.GetString2(455320)))
                End If
            End If
            For i = EmbeddedData.ReadInt32(208632) To rows.Count() - EmbeddedData.ReadInt32(208636) Step EmbeddedData.ReadInt32(208696)
                entry = New Report()
                ' Each field comes from one cell of rows(i), picked by an embedded index, and the
                ' cell list is fetched again for every field.
                entry.IssuedOn = Vortex.Invoke(TypeHolder106.Call(SharedInstanceHolder069.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208640)))))
                entry.Subject = TypeHolder78.Call(TypeHolder106.Call(SharedInstanceHolder069.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208644)))), ResourceStrings2.GetString2(35428), "")
                entry.Recipient = TypeHolder78.Call(TypeHolder106.Call(SharedInstanceHolder069.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208648)))), ResourceStrings2.GetString2(35428), "")
                entry.Sender = TypeHolder78.Call(TypeHolder106.Call(SharedInstanceHolder069.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208652)))), ResourceStrings2.GetString2(35428), "")
                ' Revision is set only when the check on its cell passes; otherwise it keeps the
                ' value a new Report starts with.
                If (If(SharedHolder048.Invoke(TypeHolder106.Call(SharedInstanceHolder069.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208656)))), "", CBool(EmbeddedData.ReadInt32(208660))) = EmbeddedData.ReadInt32(208664), 1, 0)) = EmbeddedData.ReadInt32(208668) Then
                    entry.Revision = InstanceHolder402.Invoke(TypeHolder106.Call(SharedInstanceHolder069.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208672)))))
                End If
                entry.Notes = TypeHolder78.Call(TypeHolder106.Call(SharedInstanceHolder069.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208676)))), ResourceStrings2.GetString2(35428), "")
                ' The first row whose IssuedOn fails this comparison with cutoffDate ends the
                ' loop, so no row after it is stored or changed.
                If (If(SharedHolder1472.Invoke(entry.IssuedOn, cutoffDate) < EmbeddedData.ReadInt32(208680), 1, 0)) = EmbeddedData.ReadInt32(208684) Then
                    ' Each kept row has two of its cells passed to SlotHolder053 with pairs of
                    ' resource strings before the entry is stored.
                    SlotHolder053.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208688)), ResourceStrings2.GetString2(796021), ResourceStrings2.GetString2(796032))
                    SlotHolder053.Call(GlowEffects.Call(rows(i), ResourceStrings2.GetString2(478946))(EmbeddedData.ReadInt32(208692)), ResourceStrings2.GetString2(453343), ResourceStrings2.GetString2(796123))
                Else
                    Exit For
                End If
                InstanceHolder323.Call(reports, entry)
                ' form.Reports is never cleared here, so it can hold entries from earlier calls,
                ' while reports holds only this call's rows.
                InstanceHolder323.Call(form.Reports, entry)
                ProtectedInstanceHolder032.Call(rows(i))
            Next
            If SharedHolder002.Call(form.Reports) = expectedCount Then
                PhotoHolder127.Call(form.NextButton, CBool(EmbeddedData.ReadInt32(208700)))
                ProtectedHolder32.Call(form.NextButton)
                ' This is the only place _lastRefresh is written, and it happens only when the
                ' collected count equals the page's stated total.
                _lastRefresh = Vortex.Invoke(ResourceStrings2.GetString2(19924))
                form.Step = EmbeddedData.ReadInt32(208704)
                ProtectedInstanceHolder037.Call(form.ImportButton, EmbeddedData.ReadInt32(208708))
                PhotoHolder127.Call(form.ImportButton, CBool(EmbeddedData.ReadInt32(208712)))
                PrinterQueues.Call(form.ImportButton)
            Else
                form.AppendNote(TextFormatter.Invoke(InstanceHolder02.Invoke(SharedHolder002.Call(form.Reports)), ResourceStrings2.GetString2(187037), InstanceHolder02.Invoke(expectedCount)))
                ' After noting both counts, the code branches on this call's own row count against
                ' an embedded constant, choosing one of two sets of Step and button settings.
                If SharedHolder002.Call(reports) = EmbeddedData.ReadInt32(208716) Then
                    form.Step = EmbeddedData.ReadInt32(208720)
                    PhotoHolder127.Call(form.NextButton, CBool(EmbeddedData.ReadInt32(208724)))
                    ProtectedHolder32.Call(form.NextButton)
                    ProtectedInstanceHolder037.Call(form.ImportButton, EmbeddedData.ReadInt32(208728))
                    PhotoHolder127.Call(form.ImportButton, CBool(EmbeddedData.ReadInt32(208732)))
                    PrinterQueues.Call(form.ImportButton)
                Else
                    PhotoHolder127.Call(form.NextButton, CBool(EmbeddedData.ReadInt32(208736)))
                    ProtectedHolder32.Call(form.NextButton)
                    form.Step = EmbeddedData.ReadInt32(208740)
                    ProtectedInstanceHolder037.Call(form.ImportButton, EmbeddedData.ReadInt32(208744))
                    PhotoHolder127.Call(form.ImportButton, CBool(EmbeddedData.ReadInt32(208748)))
                    PrinterQueues.Call(form.ImportButton)
                End If
            End If
            ' The result is produced from the document root, so the cell changes made in the loop
            ' are part of the returned HTML.
            resultHtml = ProtectedInstanceHolder032.Call(SlotHolder146.Call(document))
            Return resultHtml
        Catch ex As Exception
            If (If(QuartzHolder.Invoke(form), 1, 0)) = EmbeddedData.ReadInt32(208752) Then
                form.AppendNote(NickelHolder.Invoke(ResourceStrings2.GetString2(796154), InstanceHolder403.Call(ex)))
            End If
            If PhotoHolder046.Invoke() Then
                CommandKind.Apply(EmbeddedData.ReadInt32(208756))
                InstanceHolder12.Invoke()
            End If
            ' Any exception ends here, and the method returns html as it stood, which is already
            ' transformed if the failure came after that step.
            Return html
        End Try
    End Function
End Class
