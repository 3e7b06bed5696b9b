Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper


    Public Shared Function ScrapeRecord(e As String) As Boolean
        Sable.Trace(ResourceStrings2.GetString2(783231))
        Try
            e = DragHandlers.Normalize(e)
            Dim doc = ImageHost.Create()
            StripHost.LoadHtml(doc, SharedHolder151.GetPage(e))
            Dim ngay_qd = TypeHolder78.Replace(SharedInstanceHolder069.GetText(ProtectedHolder23.GetItem(NodeSelector.SelectNodes(SlotHolder146.GetDocumentNode(doc), ResourceStrings2.GetString2(771638)), EmbeddedData.ReadInt32(202508))), ResourceStrings2.GetString2(783284), "")
            If Not (If(SharedHolder048.Compare(ngay_qd, "", EmbeddedData.ReadInt32(202512) <> 0) = EmbeddedData.ReadInt32(202516), 1, 0) = EmbeddedData.ReadInt32(202520)) Then
                CommandKind.ReportError(ResourceStrings2.GetString2(783343), NickelHolder.Concat(ResourceStrings2.GetString2(479493), e), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
                ShowBalloonTip(ResourceStrings2.GetString2(771771), ResourceStrings2.GetString2(479527), EmbeddedData.ReadInt32(202524), EmbeddedData.ReadInt32(202528), Nothing, ErrorNotificationHolder.ErrorNotification)
                Return EmbeddedData.ReadInt32(202532) <> 0
            End If
            Dim nodes = NodeSelector.SelectNodes(SlotHolder146.GetDocumentNode(doc), ResourceStrings2.GetString2(771806))
            If If(InstanceHolder87.GetCount(nodes) = EmbeddedData.ReadInt32(202536), 1, 0) = EmbeddedData.ReadInt32(202540) Then
                CommandKind.ReportError(ResourceStrings2.GetString2(783402), NickelHolder.Concat(ResourceStrings2.GetString2(479493), e), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
                ShowBalloonTip(ResourceStrings2.GetString2(771771), ResourceStrings2.GetString2(771970), EmbeddedData.ReadInt32(202544), EmbeddedData.ReadInt32(202548), Nothing, ErrorNotificationHolder.ErrorNotification)
                Return EmbeddedData.ReadInt32(202552) <> 0
            End If
            Dim nodetable = ProtectedHolder23.GetItem(nodes, EmbeddedData.ReadInt32(202556))
            Dim nodestr = GlowEffects.GetDescendants(nodetable, ResourceStrings2.GetString2(478941))
            Dim tt = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetText(GlowEffects.GetDescendants(nodestr.ElementAtOrDefault(EmbeddedData.ReadInt32(202560)), ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(202564)))), ResourceStrings2.GetString2(35428), "")
            Dim tg = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetText(GlowEffects.GetDescendants(nodestr.ElementAtOrDefault(EmbeddedData.ReadInt32(202568)), ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(202572)))), ResourceStrings2.GetString2(35428), "")
            Dim ln = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(202576))
            ln(EmbeddedData.ReadInt32(202580)) = ResourceStrings2.GetString2(783447)
            ln(EmbeddedData.ReadInt32(202584)) = CommandKind.CleanText(tg)
            ln(EmbeddedData.ReadInt32(202588)) = ResourceStrings2.GetString2(783524)
            ln(EmbeddedData.ReadInt32(202592)) = CommandKind.CleanText(tt)
            ln(EmbeddedData.ReadInt32(202596)) = ResourceStrings2.GetString2(107896)
            ln(EmbeddedData.ReadInt32(202600)) = CommandKind.CleanText(ngay_qd)
            Dim t = AppStartup.ExecuteCommand(Cobalt.Join(ln), EmbeddedData.ReadInt32(202604), "", EmbeddedData.ReadInt32(202608), "", Nothing, "", DefaultOptions.Value)

            If t < EmbeddedData.ReadInt32(202612) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(783575), EmbeddedData.ReadInt32(202616), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(202620) <> 0
            Else
                Return EmbeddedData.ReadInt32(202624) <> 0
            End If
        Catch ex As Exception
            If PhotoHolder046.IsDebuggerAttached() Then
                CommandKind.WriteStatus(EmbeddedData.ReadInt32(202628))
                InstanceHolder12.Pause()
            End If
            If SlotHolder011.Contains(e, ResourceStrings2.GetString2(776439), EmbeddedData.ReadInt32(202632)) Then Return EmbeddedData.ReadInt32(202636) <> 0
            Return EmbeddedData.ReadInt32(202640) <> 0
        End Try
    End Function

    Public Shared Function ScrapeRecordList(e As String) As Boolean
        Sable.Trace(ResourceStrings2.GetString2(783606))
        Try
            e = DragHandlers.Normalize(e)
            Dim doc = ImageHost.Create()
            StripHost.LoadHtml(doc, SharedHolder151.GetPage(e))
            Dim ngay_qd = VioletHolder.GetValue(AttributeReader.GetAttribute(PoplarHolder.GetAttributes(ProtectedHolder71.GetElementById(doc, ResourceStrings2.GetString2(463225))), ResourceStrings2.GetString2(773813)))
            If Not (If(SharedHolder048.Compare(ngay_qd, "", EmbeddedData.ReadInt32(202692) <> 0) = EmbeddedData.ReadInt32(202696), 1, 0) = EmbeddedData.ReadInt32(202700)) Then
                CommandKind.ReportError(ResourceStrings2.GetString2(783677), NickelHolder.Concat(ResourceStrings2.GetString2(783742), e), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
                ShowBalloonTip(ResourceStrings2.GetString2(771771), ResourceStrings2.GetString2(479527), EmbeddedData.ReadInt32(202704), EmbeddedData.ReadInt32(202708), Nothing, ErrorNotificationHolder.ErrorNotification)
                Return EmbeddedData.ReadInt32(202712) <> 0
            End If
            Dim nodes = NodeSelector.SelectNodes(SlotHolder146.GetDocumentNode(doc), ResourceStrings2.GetString2(771806))
            If If(InstanceHolder87.GetCount(nodes) = EmbeddedData.ReadInt32(202716), 1, 0) = EmbeddedData.ReadInt32(202720) Then
                CommandKind.ReportError(ResourceStrings2.GetString2(783757), NickelHolder.Concat(ResourceStrings2.GetString2(479493), e), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
                ShowBalloonTip(ResourceStrings2.GetString2(771771), ResourceStrings2.GetString2(771970), EmbeddedData.ReadInt32(202724), EmbeddedData.ReadInt32(202728), Nothing, ErrorNotificationHolder.ErrorNotification)
                Return EmbeddedData.ReadInt32(202732) <> 0
            End If
            Dim nodetable = ProtectedHolder23.GetItem(nodes, EmbeddedData.ReadInt32(202736))
            Dim nodestr = GlowEffects.GetDescendants(nodetable, ResourceStrings2.GetString2(478941))
            Dim tg As String = Nothing
            Dim tt As String = Nothing
            If nodestr.Count() > EmbeddedData.ReadInt32(202740) Then
                tg = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetText(GlowEffects.GetDescendants(nodestr.ElementAtOrDefault(EmbeddedData.ReadInt32(202744)), ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(202748)))), ResourceStrings2.GetString2(35428), "")
                tt = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetText(GlowEffects.GetDescendants(nodestr.ElementAtOrDefault(EmbeddedData.ReadInt32(202752)), ResourceStrings2.GetString2(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(202756)))), ResourceStrings2.GetString2(35428), "")
            End If
            Dim t = AppStartup.ExecuteCommand(SharedHolder432.Concat(ResourceStrings2.GetString2(748104), CommandKind.Format(Vortex.ToDate(tg), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(107896), CommandKind.CleanText(ngay_qd)), EmbeddedData.ReadInt32(202760), "", EmbeddedData.ReadInt32(202764), "", Nothing, "", DefaultOptions.Value)
            If t < EmbeddedData.ReadInt32(202768) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(783575), EmbeddedData.ReadInt32(202772), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(202776) <> 0
            Else
                Return EmbeddedData.ReadInt32(202780) <> 0
            End If
        Catch ex As Exception
            If PhotoHolder046.IsDebuggerAttached() Then
                CommandKind.WriteStatus(EmbeddedData.ReadInt32(202784))
                InstanceHolder12.Pause()
            End If
            If SlotHolder011.Contains(e, ResourceStrings2.GetString2(776439), EmbeddedData.ReadInt32(202788)) Then Return EmbeddedData.ReadInt32(202792) <> 0
            Return EmbeddedData.ReadInt32(202796) <> 0
        End Try
    End Function
End Class
