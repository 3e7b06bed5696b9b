Partial Public NotInheritable Class PageScraper

    Public Overloads Shared Function TryProcessReport(ByVal pageHtml As String, Optional ByVal form As ImportForm2 = Nothing) As Boolean

        Dim KRL_KOD As String
        Dim HSTK_SIRA As Integer
        Dim ETSO As String
        Dim ETBO As String
        Dim islendiMi As Boolean

        Dim OIV_ORAN, OIV_TUTAR, OIV_PESIN_ORAN, OIV_PESIN_TUTAR As String
        Dim TEVKIFATLI_KDV_ORAN, TEVKIFATLI_KDV_MATRAH, TEVKIFATLI_KDV_TUTAR As String
        Dim BDV_TUTAR As String
        Dim BASLANGIC_TARIHI As Date

        Try

            If QuartzHolder.Check(form) Then
                Sable.Write(ResourceStrings2.GetString2(792182))
            Else
                form.AppendNote(ResourceStrings2.GetString2(792182))
            End If

            pageHtml = DragHandlers.Prepare(pageHtml)
            Dim htmlDoc = ImageHost.CreateDocument()
            StripHost.LoadHtml(htmlDoc, pageHtml)
            Dim rows = NodeSelector.SelectNodes(SlotHolder146.GetDocumentNode(htmlDoc), ResourceStrings2.GetString2(792249))
            If If(InstanceHolder87.GetCount(rows) = EmbeddedData.ReadInt32(206812), 1, 0) = EmbeddedData.ReadInt32(206816) Then
                islendiMi = SharedHolder077.Handle(pageHtml)
                Return islendiMi
            End If

            Dim element = ProtectedHolder83.Descendants(rows, ResourceStrings2.GetString2(478941))

            HSTK_SIRA = InstanceHolder402.ToInteger(TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206820)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206824)))), ResourceStrings2.GetString2(35428), ""))

            'ETSO
            ETSO = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206828)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206832)))), ResourceStrings2.GetString2(35428), "")
            'ETBO
            ETBO = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206836)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206840)))), ResourceStrings2.GetString2(35428), "")
            'KOD
            KRL_KOD = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206844)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206848)))), ResourceStrings2.GetString2(35428), "")
            BDV_TUTAR = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206852)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206856)))), ResourceStrings2.GetString2(35428), "")
            TEVKIFATLI_KDV_TUTAR = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206860)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206864)))), ResourceStrings2.GetString2(35428), "")
            TEVKIFATLI_KDV_MATRAH = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206868)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206872)))), ResourceStrings2.GetString2(35428), "")
            TEVKIFATLI_KDV_ORAN = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206876)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206880)))), ResourceStrings2.GetString2(35428), "")
            OIV_PESIN_TUTAR = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206884)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206888)))), ResourceStrings2.GetString2(35428), "")
            OIV_PESIN_ORAN = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206892)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206896)))), ResourceStrings2.GetString2(35428), "")
            OIV_TUTAR = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206900)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206904)))), ResourceStrings2.GetString2(35428), "")
            OIV_ORAN = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206908)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206912)))), ResourceStrings2.GetString2(35428), "")

            'Başlangıç Tarihi
            BASLANGIC_TARIHI = Vortex.ToDate(TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(GlowEffects.GetChildren(System.Linq.Enumerable.ElementAtOrDefault(Of HtmlAgilityPack.HtmlNode)(element, EmbeddedData.ReadInt32(206916)), ResourceStrings2.GetString2(478946)), EmbeddedData.ReadInt32(206920)))), ResourceStrings2.GetString2(35428), ""))

            ETSO = TypeHolder78.Replace(ETSO, "'", "''")
            ETBO = TypeHolder78.Replace(ETBO, "'", "''")
            KRL_KOD = TypeHolder78.Replace(KRL_KOD, "'", "''")
            BDV_TUTAR = TypeHolder78.Replace(BDV_TUTAR, "'", "''")
            TEVKIFATLI_KDV_TUTAR = TypeHolder78.Replace(TEVKIFATLI_KDV_TUTAR, "'", "''")
            TEVKIFATLI_KDV_MATRAH = TypeHolder78.Replace(TEVKIFATLI_KDV_MATRAH, "'", "''")
            TEVKIFATLI_KDV_ORAN = TypeHolder78.Replace(TEVKIFATLI_KDV_ORAN, "'", "''")
            OIV_PESIN_TUTAR = TypeHolder78.Replace(OIV_PESIN_TUTAR, "'", "''")
            OIV_PESIN_ORAN = TypeHolder78.Replace(OIV_PESIN_ORAN, "'", "''")
            OIV_TUTAR = TypeHolder78.Replace(OIV_TUTAR, "'", "''")
            OIV_ORAN = TypeHolder78.Replace(OIV_ORAN, "'", "''")

            Dim params As String()

            params = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(206924))
            params(EmbeddedData.ReadInt32(206928)) =
                ResourceStrings2.GetString2(792376) & InstanceHolder02.Format(HSTK_SIRA) & ResourceStrings2.GetString2(40244) _
                         & ETSO & ResourceStrings2.GetString2(40244) _
                         & ETBO & ResourceStrings2.GetString2(40244) _
                         & KRL_KOD & ResourceStrings2.GetString2(40244) _
                         & BDV_TUTAR & ResourceStrings2.GetString2(40244) _
                         & TEVKIFATLI_KDV_TUTAR & ResourceStrings2.GetString2(40244) _
                         & TEVKIFATLI_KDV_MATRAH & ResourceStrings2.GetString2(40244) _
                         & TEVKIFATLI_KDV_ORAN & ResourceStrings2.GetString2(40244) _
                         & OIV_PESIN_TUTAR & ResourceStrings2.GetString2(40244) _
                         & OIV_PESIN_ORAN & ResourceStrings2.GetString2(40244) _
                         & OIV_TUTAR & ResourceStrings2.GetString2(40244) _
                         & OIV_ORAN & ResourceStrings2.GetString2(40244) _
                         & CommandKind.FormatDate(BASLANGIC_TARIHI, ResourceStrings2.GetString2(19945)) _
                         & ResourceStrings2.GetString2(792836) & InstanceHolder02.Format(HSTK_SIRA) _
                         & ResourceStrings2.GetString2(792974) & ETSO _
                         & ResourceStrings2.GetString2(793001) & ETBO _
                         & ResourceStrings2.GetString2(793038) & KRL_KOD _
                         & ResourceStrings2.GetString2(793061) & BDV_TUTAR _
                         & ResourceStrings2.GetString2(793084) & TEVKIFATLI_KDV_TUTAR _
                         & ResourceStrings2.GetString2(793101) & TEVKIFATLI_KDV_MATRAH _
                         & ResourceStrings2.GetString2(793128) & TEVKIFATLI_KDV_ORAN _
                         & ResourceStrings2.GetString2(793159) & OIV_PESIN_TUTAR _
                         & ResourceStrings2.GetString2(793186) & OIV_PESIN_ORAN _
                         & ResourceStrings2.GetString2(793207) & OIV_TUTAR _
                         & ResourceStrings2.GetString2(793226) & OIV_ORAN _
                         & ResourceStrings2.GetString2(793251) & CommandKind.FormatDate(BASLANGIC_TARIHI, ResourceStrings2.GetString2(19945)) _
                         & ResourceStrings2.GetString2(793284)

            params(EmbeddedData.ReadInt32(207148)) =
                ResourceStrings2.GetString2(793343) & Atoll.ToText(SharedInstanceHolder072.AddToDate(CType(EmbeddedData.ReadInt32(207164), DateInterval), EmbeddedData.ReadDouble(207168), BASLANGIC_TARIHI)) _
                         & ResourceStrings2.GetString2(793553) & CommandKind.FormatDate(SharedInstanceHolder072.AddToDate(CType(EmbeddedData.ReadInt32(207184), DateInterval), EmbeddedData.ReadDouble(207188), SharedInstanceHolder072.AddToDate(CType(EmbeddedData.ReadInt32(207196), DateInterval), EmbeddedData.ReadDouble(207200), BASLANGIC_TARIHI)), ResourceStrings2.GetString2(19945)) _
                         & ResourceStrings2.GetString2(793759) & Atoll.ToText(SharedInstanceHolder072.AddToDate(CType(EmbeddedData.ReadInt32(207216), DateInterval), EmbeddedData.ReadDouble(207220), BASLANGIC_TARIHI)) _
                         & ResourceStrings2.GetString2(793812)

            Dim taxRedId As Integer

            taxRedId = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(207232), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(207236), "", Nothing, ResourceStrings2.GetString2(26695), params)

            If taxRedId = EmbeddedData.ReadInt32(207240) Then
                islendiMi = EmbeddedData.ReadInt32(207244) <> 0
            Else
                islendiMi = EmbeddedData.ReadInt32(207248) <> 0
            End If

        Catch ex As System.Exception
            If If(QuartzHolder.Check(form), 1, 0) = EmbeddedData.ReadInt32(207252) Then form.AppendNote(NickelHolder.Combine(ResourceStrings2.GetString2(793873), InstanceHolder403.GetMessage(ex)))
            islendiMi = EmbeddedData.ReadInt32(207256) <> 0

        End Try

        Return islendiMi
    End Function
End Class
