' Marked COM-visible, this class exposes callbacks that COM clients, such as script in the
' WebBrowser it is built with, can invoke: ajax events, tab activation, modal pages, task results,
' page reads, form results and script errors. Most handlers route the passed HTML or text by
' comparing a menu name, URL, page name or element name against StringTable entries, then hand it
' to PageScraper for parsing, saving or export after an ExportContext.IsAllowed check, and may
' show message boxes or balloon tips. State is shared through the FilterDialog in _dialog: its
' YeniSayfaAcildiMi_ flag makes many handlers pass data through or exit early, Gorevsonucu and
' PageRead write its Nesnetip (Gorevsonucu also Durum.Bekleniyor), and GorevAdimla, YeniTabAcildi
' and formsonuc read them. Every public method other than the constructor catches any exception,
' hands it with its arguments (and often its locals) to an ErrorReporter method, and rethrows it
' to the caller.
Imports HtmlAgilityPack

''' <summary>
''' The attribute lets COM callers reach the public members; every parameter and return value below
''' is a String or Boolean, types that marshal without custom conversion.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
Public NotInheritable Class PageBridge
    Private ReadOnly _browser As WebBrowser
    ''' <summary>
    ''' The same FilterDialog instance serves the bridge for its whole life because the field is
    ''' ReadOnly, but the fields on it, such as Nesnetip and Durum, change as handlers run.
    ''' </summary>
    Private ReadOnly _dialog As FilterDialog
    ''' <summary>
    ''' Takes the hosting form and browser; the form goes through ReferencedTypeCaster3.Cast to
    ''' become the FilterDialog, so callers must pass a form that cast can turn into one.
    ''' </summary>
    Public Sub New(ByVal frm As Form, ByVal wbr As WebBrowser)

        ' Almost every handler reads YeniSayfaAcildiMi_, Nesnetip or Durum from _dialog, so it must
        ' be set before the page can call in.
        _dialog = ReferencedTypeCaster3.Cast(frm)

        _browser = wbr
    End Sub
    ''' <summary>
    ''' Receives the caller name, result, status and XHR text; on any exception all four go to
    ''' ErrorReporter.ReportError together with this instance before the exception is rethrown.
    ''' </summary>
    Public Sub AjaxSuccess(ByVal caller As String, ByVal result As String, ByVal status As String, ByVal xhr As String)
        Try

        Catch ex As Exception
            ErrorReporter.ReportError(ex, Me, caller, result, status, xhr)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Receives the caller, XHR text and status; an exception is passed with them to
    ''' ErrorReporter.HandleItemClickError and rethrown.
    ''' </summary>
    Public Sub AjaxComplete(ByVal caller As String, ByVal xhr As String, ByVal status As String)
        Try

        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, caller, xhr, status)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' The Boolean result comes only from whether the integer returned by EmbeddedData.ReadInt32 is
    ''' nonzero; caller, xhr and opts do not affect it and appear only in the error report.
    ''' </summary>
    Public Function AjaxBefore(ByVal caller As String, ByVal xhr As String, ByVal opts As String) As Boolean
        ' Declared outside Try so the catch can include its value, which stays False if the read
        ' itself threw, in the report.
        Dim sonuc As Boolean
        Try
            sonuc = EmbeddedData.ReadInt32(135880) <> 0
            Return sonuc
        Catch ex As Exception
            ErrorReporter.ReportError(ex, Me, caller, xhr, opts, sonuc)
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Receives the jQuery-style error arguments; on any exception they are reported through
    ''' ErrorReporter.ReportError and the exception is rethrown.
    ''' </summary>
    Public Sub AjaxError(ByVal caller As String, ByVal jqXHR As String, ByVal textStatus As String, ByVal errorThrown As String)
        Try

        Catch ex As Exception
            ErrorReporter.ReportError(ex, Me, caller, jqXHR, textStatus, errorThrown)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Routes a newly opened tab's data by menu name and returns the text the caller should use:
    ''' the input data unchanged, a replacement produced by PageScraper, or an empty string after a
    ''' message when a branch's permission check matches its stored value. Hatavarmi is only
    ''' forwarded to the error report.
    ''' </summary>
    Public Function YeniTabAcildi(ByVal Hatavarmi As Boolean, ByVal MenuAdi As String, ByVal data As String, ByVal Action As String) As String
        ' Starts as the input data, so any branch that neither returns early nor replaces it makes
        ' the method return data unchanged through the assignment to Sonuc after the branches.
        Dim EklenecekData As String = Nothing
        Dim Sonuc As String = Nothing
        ' These three hold exceptions swallowed by inner Try blocks in three branches, so they
        ' still reach the outer error report if a later step throws.
        Dim hata1 As Exception = Nothing
        Dim hata2 As Exception = Nothing
        Dim hata3 As Exception = Nothing
        Try
            EklenecekData = data
            ' While the dialog flags a newly opened page, routing is skipped entirely and data is
            ' returned as it came in.
            If _dialog.YeniSayfaAcildiMi_ Then
                Sonuc = EklenecekData
            Else
                Dim menu As String = MenuAdi
                ' Each branch compares MenuAdi with a StringTable entry through
                ' SharedHolder048.Compare, passing a Boolean made from a stored integer and
                ' testing the result against another stored integer; the first matching branch
                ' wins, so branch order decides which handler runs.
                If SharedHolder048.Compare(menu, StringTable.GetString(478408), EmbeddedData.ReadInt32(135884) <> 0) = EmbeddedData.ReadInt32(135888) Then
                    ' The permission result is turned into 0 or 1 and compared with a stored
                    ' integer; on a match a message is shown and an empty string is returned, so
                    ' nothing is scraped for this menu.
                    If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(135892), EmbeddedData.ReadInt32(135896)), 1, 0) = EmbeddedData.ReadInt32(135900) Then
                        Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(478445), EmbeddedData.ReadInt32(135904), SessionSettings.Value)
                        Return ""
                    End If
                    ' Comparing data with "" decides whether ReadTable runs; when the comparison
                    ' does not match its stored value, EklenecekData keeps the original data.
                    If If(SharedHolder048.Compare(data, "", EmbeddedData.ReadInt32(135908) <> 0) = EmbeddedData.ReadInt32(135912), 1, 0) = EmbeddedData.ReadInt32(135916) Then EklenecekData = PageScraper.ReadTable(_dialog, data)
                    ' ExtractTableText is called on the original data whether or not ReadTable ran
                    ' above.
                    Dim tablo As String = PageScraper.ExtractTableText(data)
                ElseIf SharedHolder048.Compare(menu, StringTable.GetString(475610), EmbeddedData.ReadInt32(135920) <> 0) = EmbeddedData.ReadInt32(135924) Then
                    If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(135928), EmbeddedData.ReadInt32(135932)), 1, 0) = EmbeddedData.ReadInt32(135936) Then
                        MessageBoxHelper.ShowMessage(StringTable.GetString(478524), EmbeddedData.ReadInt32(135940), SessionSettings.Value)
                        Return ""
                    End If
                    ' Within this menu, Action picks the sub-step; the first matching action
                    ' returns data immediately without scraping or touching EklenecekData.
                    Dim islem As String = Action
                    If SharedHolder048.Compare(islem, StringTable.GetString(478601), EmbeddedData.ReadInt32(135944) <> 0) = EmbeddedData.ReadInt32(135948) Then
                        Return data
                    End If
                    If SharedHolder048.Compare(islem, StringTable.GetString(475639), EmbeddedData.ReadInt32(135952) <> 0) = EmbeddedData.ReadInt32(135956) Then
                        ' Only this second action replaces the returned text with ScrapeContent's
                        ' output; any other Action leaves EklenecekData equal to data.
                        If If(SharedHolder048.Compare(data, "", EmbeddedData.ReadInt32(135960) <> 0) = EmbeddedData.ReadInt32(135964), 1, 0) = EmbeddedData.ReadInt32(135968) Then EklenecekData = PageScraper.ScrapeContent(_dialog, data)
                    End If
                ElseIf SharedHolder048.Compare(menu, StringTable.GetString(478636), EmbeddedData.ReadInt32(135972) <> 0) = EmbeddedData.ReadInt32(135976) Then
                    ' Exceptions from ScrapePage are kept in hata1 instead of propagating; since
                    ' the assignment never happened, the method then returns the original data.
                    Try
                        If If(SharedHolder048.Compare(data, "", EmbeddedData.ReadInt32(135980) <> 0) = EmbeddedData.ReadInt32(135984), 1, 0) = EmbeddedData.ReadInt32(135988) Then EklenecekData = PageScraper.ScrapePage(_dialog, data)
                    Catch ex As Exception
                        hata1 = ex
                    End Try
                ElseIf SharedHolder048.Compare(menu, StringTable.GetString(7272), EmbeddedData.ReadInt32(135992) <> 0) = EmbeddedData.ReadInt32(135996) Then
                    Try
                        Dim islem2 As String = Action
                        If SharedHolder048.Compare(islem2, StringTable.GetString(196764), EmbeddedData.ReadInt32(136000) <> 0) = EmbeddedData.ReadInt32(136004) Then
                            ' This one-argument ScrapePage overload's result is not kept, so this
                            ' action never changes the returned text.
                            If If(SharedHolder048.Compare(data, "", EmbeddedData.ReadInt32(136008) <> 0) = EmbeddedData.ReadInt32(136012), 1, 0) = EmbeddedData.ReadInt32(136016) Then PageScraper.ScrapePage(data)
                        ElseIf SharedHolder048.Compare(islem2, StringTable.GetString(477883), EmbeddedData.ReadInt32(136020) <> 0) = EmbeddedData.ReadInt32(136024) Then
                            ' The two tests are joined with And rather than AndAlso, so
                            ' ExportContext.IsAllowed runs even when the Durum.Bekleniyor test
                            ' fails; both 0/1 results must equal their stored values for the
                            ' message and the empty return.
                            If (If(_dialog.Durum.Bekleniyor = EmbeddedData.ReadInt32(136028), 1, 0) = EmbeddedData.ReadInt32(136032)) And (If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136036), EmbeddedData.ReadInt32(136040)), 1, 0) = EmbeddedData.ReadInt32(136044)) Then
                                Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(478665), EmbeddedData.ReadInt32(136048), SessionSettings.Value)
                                Return ""
                            End If
                            ' TryProcessReport gets data with Trestle.ImportForm2; its result is
                            ' discarded and EklenecekData is not changed in this branch.
                            If If(SharedHolder048.Compare(data, "", EmbeddedData.ReadInt32(136052) <> 0) = EmbeddedData.ReadInt32(136056), 1, 0) = EmbeddedData.ReadInt32(136060) Then PageScraper.TryProcessReport(data, Trestle.ImportForm2)
                        End If
                    Catch ex As Exception
                        ' An exception from either action step is kept in hata2, so this branch
                        ' returns the original data rather than failing the call.
                        hata2 = ex
                    End Try
                ElseIf SharedHolder048.Compare(menu, StringTable.GetString(465106), EmbeddedData.ReadInt32(136064) <> 0) = EmbeddedData.ReadInt32(136068) Then
                    ' Uses the same two-argument ScrapePage as the third branch but without an
                    ' inner Try, so its exceptions reach the outer handler and are rethrown.
                    If If(SharedHolder048.Compare(data, "", EmbeddedData.ReadInt32(136072) <> 0) = EmbeddedData.ReadInt32(136076), 1, 0) = EmbeddedData.ReadInt32(136080) Then EklenecekData = PageScraper.ScrapePage(_dialog, data)
                Else
                    Try

                    Catch ex As Exception
                        hata3 = ex
                    End Try
                    ' For a menu name matching no branch, a message is shown only when
                    ' PhotoHolder046.Check returns True; data is then returned unchanged.
                    If PhotoHolder046.Check() Then MessageBoxHelper.ShowMessage(StringTable.GetString(478732), EmbeddedData.ReadInt32(136084), SessionSettings.Value)
                End If
                Sonuc = EklenecekData
            End If
            Return Sonuc
        Catch ex As Exception
            ' The outer report receives every argument, both intermediate strings and the three
            ' captured inner exceptions, then the exception is rethrown so the COM caller sees the
            ' failure.
            ErrorReporter.ReportPageError(ex, Me, Hatavarmi, MenuAdi, data, Action, EklenecekData, Sonuc, hata1, hata2, hata3)
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Calls ResultNotifier.Notify with the dialog's WebSayfasi, the converted Durum.Kimlik and
    ''' data when Nesnetip passes the test below; MenuAdi and GorevAdimi only feed the error report.
    ''' </summary>
    Public Sub GorevAdimla(ByVal MenuAdi As String, ByVal data As String, ByVal GorevAdimi As String)
        Try
            Dim tip As PageScraper.CellStatus = _dialog.Nesnetip
            ' The inner expression is True when tip equals either of two stored values (Not of two
            ' inequalities); If then picks one of two other stored integers, and Notify runs when
            ' the chosen one is nonzero.
            If If(Not (tip <> EmbeddedData.ReadInt32(136088) AndAlso tip <> EmbeddedData.ReadInt32(136092)), EmbeddedData.ReadInt32(136100), EmbeddedData.ReadInt32(136096)) <> 0 Then
                ResultNotifier.Notify(_dialog.WebSayfasi, DefaultHolder10.Convert(_dialog.Durum.Kimlik), data)
            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, MenuAdi, data, GorevAdimi)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Handles a finished-task report chosen by the Gorev name: one name resets Nesnetip and
    ''' Durum.Bekleniyor, one imports data and then resets them, one only imports, and one parses an
    ''' HTML table to find a URL and runs a command built from it and Ekbilgi.
    ''' </summary>
    Public Sub Gorevsonucu(ByVal Gorev As String, ByVal data As String, Optional ByVal Ekbilgi As String = "")
        ' Working values are declared outside Try so the catch can put them, as they stood at the
        ' failure, into the locals report.
        Dim doc_ As HtmlAgilityPack.HtmlDocument = Nothing
        Dim url_ As String = Nothing
        Dim rows_ As IEnumerable(Of HtmlNode) = Nothing
        Dim tbl As HtmlNodeCollection = Nothing
        Dim a As Integer
        Dim Kacadet As Integer
        Dim str As String = Nothing
        Try
            Dim gorevAdi As String = Gorev
            If SharedHolder048.Compare(gorevAdi, StringTable.GetString(200765), EmbeddedData.ReadInt32(136104) <> 0) = EmbeddedData.ReadInt32(136108) Then
                _dialog.Nesnetip = EmbeddedData.ReadInt32(136112)
                _dialog.Durum.Bekleniyor = EmbeddedData.ReadInt32(136116)
            ElseIf SharedHolder048.Compare(gorevAdi, StringTable.GetString(478763), EmbeddedData.ReadInt32(136120) <> 0) = EmbeddedData.ReadInt32(136124) Then
                ' ImportDocument's Boolean is ignored; the state below is reset whether the import
                ' reports success or not.
                If PageScraper.ImportDocument(data, Trestle.ImportForm2) Then
                End If
                _dialog.Nesnetip = EmbeddedData.ReadInt32(136128)
                _dialog.Durum.Bekleniyor = EmbeddedData.ReadInt32(136132)
            ElseIf SharedHolder048.Compare(gorevAdi, StringTable.GetString(478792), EmbeddedData.ReadInt32(136136) <> 0) = EmbeddedData.ReadInt32(136140) Then
                If PageScraper.ImportDocument(data, Trestle.ImportForm2) Then
                End If
            ElseIf SharedHolder048.Compare(gorevAdi, StringTable.GetString(478833), EmbeddedData.ReadInt32(136144) <> 0) = EmbeddedData.ReadInt32(136148) Then
                ' The HTML is cleaned, loaded into a new HtmlAgilityPack document and queried with
                ' a StringTable selector; if the node count equals the stored value, Exit Try ends
                ' the method without searching rows or running any command.
                data = DragHandlers.Clean(data)
                doc_ = ImageHost.Create()
                StripHost.Load(doc_, data)
                tbl = NodeSelector.Select(SlotHolder146.GetRoot(doc_), StringTable.GetString(478856))
                If If(InstanceHolder87.Count(tbl) = EmbeddedData.ReadInt32(136152), 1, 0) = EmbeddedData.ReadInt32(136156) Then
                    Exit Try
                End If
                ' Rows are descendants of the matched nodes with a StringTable tag name; cells are
                ' fetched with ElementAtOrDefault, so a row missing the wanted cell passes Nothing
                ' on to GetInnerText.
                rows_ = ProtectedHolder83.Descendants(tbl, StringTable.GetString(478941))
                ' Start, end offset and step all come from stored integers; VB evaluates
                ' rows_.Count() once when the loop begins.
                For a = EmbeddedData.ReadInt32(136160) To rows_.Count() - EmbeddedData.ReadInt32(136164) Step EmbeddedData.ReadInt32(136184)
                    ' A row matches when one cell's text, after TypeHolder106.GetValue, compares
                    ' as a match with a StringTable entry; the URL then comes from another cell of
                    ' that same row and the search stops at the first match.
                    If SharedHolder048.Compare(TypeHolder106.GetValue(SharedInstanceHolder069.GetInnerText(GlowEffects.Descendants(rows_.ElementAtOrDefault(a), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(136168)))), StringTable.GetString(59153), EmbeddedData.ReadInt32(136172) <> 0) = EmbeddedData.ReadInt32(136176) Then
                        url_ = TypeHolder106.GetValue(SharedInstanceHolder069.GetInnerText(GlowEffects.Descendants(rows_.ElementAtOrDefault(a), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(136180))))
                        Exit For
                    End If
                Next
                ' url_ stays Nothing when no row matched; the comparison with "" then decides
                ' whether the command is built and run.
                If If(SharedHolder048.Compare(url_, "", EmbeddedData.ReadInt32(136188) <> 0) = EmbeddedData.ReadInt32(136192), 1, 0) = EmbeddedData.ReadInt32(136196) Then
                    ' The command text alternates fixed StringTable pieces with values, each value
                    ' stripped of the same StringTable entry through TypeHolder78.Replace; Ekbilgi
                    ' is inserted twice and url_ once.
                    Dim _param As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(136200))
                    _param(EmbeddedData.ReadInt32(136204)) = StringTable.GetString(478951)
                    _param(EmbeddedData.ReadInt32(136208)) = TypeHolder78.Replace(Ekbilgi, StringTable.GetString(35428), "")
                    _param(EmbeddedData.ReadInt32(136212)) = StringTable.GetString(479054)
                    _param(EmbeddedData.ReadInt32(136216)) = TypeHolder78.Replace(url_, StringTable.GetString(35428), "")
                    _param(EmbeddedData.ReadInt32(136220)) = StringTable.GetString(460990)
                    _param(EmbeddedData.ReadInt32(136224)) = TypeHolder78.Replace(Ekbilgi, StringTable.GetString(35428), "")
                    _param(EmbeddedData.ReadInt32(136228)) = StringTable.GetString(479145)
                    str = Cobalt.Join(_param)
                    ' ExecuteCommand returns a count; when it is below the stored threshold the
                    ' command text is logged as an error with the current credentials, and a
                    ' balloon tip names Ekbilgi.
                    Kacadet = AppStartup.ExecuteCommand(str, EmbeddedData.ReadInt32(136232), "", EmbeddedData.ReadInt32(136236), "", Nothing, "", DefaultOptions.Value)
                    If Kacadet < EmbeddedData.ReadInt32(136240) Then
                        CommandKind.WriteLog(StringTable.GetString(479156), NickelHolder.Join(StringTable.GetString(464380), str), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                        Dim gosterildi As Boolean = PageScraper.ShowBalloonTip(StringTable.GetString(479187), NickelHolder.Join(StringTable.GetString(479202), Ekbilgi), EmbeddedData.ReadInt32(136244), EmbeddedData.ReadInt32(136248), Nothing, ErrorNotificationHolder.ErrorNotification)
                    End If
                End If
            End If
        Catch ex As Exception
            ' The locals array is filled at stored indices and handed with the exception to
            ' ReportWithLocals, after which the exception is rethrown.
            Dim _array As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(136252))
            _array(EmbeddedData.ReadInt32(136256)) = Me
            _array(EmbeddedData.ReadInt32(136260)) = Gorev
            _array(EmbeddedData.ReadInt32(136264)) = data
            _array(EmbeddedData.ReadInt32(136268)) = Ekbilgi
            _array(EmbeddedData.ReadInt32(136272)) = doc_
            _array(EmbeddedData.ReadInt32(136276)) = url_
            _array(EmbeddedData.ReadInt32(136280)) = rows_
            _array(EmbeddedData.ReadInt32(136284)) = tbl
            _array(EmbeddedData.ReadInt32(136288)) = a
            _array(EmbeddedData.ReadInt32(136292)) = Kacadet
            _array(EmbeddedData.ReadInt32(136296)) = str
            ErrorReporter.ReportWithLocals(ex, _array)
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Re-runs the new-tab routing on tab activation with an empty data string, so branches that
    ''' test data against "" decide whether any scraper runs; the returned text is discarded, and
    ''' nothing happens while the dialog flags a new page.
    ''' </summary>
    Public Sub TabAktifEdildi(ByVal MenuAdi As String, ByVal Action As String)
        Try
            If _dialog.YeniSayfaAcildiMi_ = True Then Exit Sub
            ' The Hatavarmi argument is a Boolean made from a stored integer; YeniTabAcildi only
            ' forwards it to its error report.
            YeniTabAcildi(EmbeddedData.ReadInt32(136300) <> 0, MenuAdi, "", Action)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, MenuAdi, Action)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Receives a send result and message; exceptions are logged with both through
    ''' LogClosingException and rethrown.
    ''' </summary>
    Public Sub ResimGonderimSonuc(ByVal sonuc As Boolean, ByVal SonucMesaj As String)
        Try

        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sonuc, SonucMesaj)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Receives an upload-check result and message; exceptions are logged with both through
    ''' LogClosingException and rethrown.
    ''' </summary>
    Public Sub ResimYuklemeKontrol(ByVal sonuc As Boolean, ByVal SonucMesaj As String)
        Try

        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sonuc, SonucMesaj)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Shows an error-style balloon tip when CommandKind.ModalAcikmi reports True; Url and data
    ''' appear only in the error report, and nothing happens while the dialog flags a new page.
    ''' </summary>
    Public Sub ModalSayfaAcildiAylikSeviye(ByVal Url As String, ByVal data As String)
        Try
            If _dialog.YeniSayfaAcildiMi_ = True Then Exit Sub
            If CommandKind.ModalAcikmi() Then
                PageScraper.ShowBalloonTip(StringTable.GetString(479245), StringTable.GetString(479300), EmbeddedData.ReadInt32(136304), EmbeddedData.ReadInt32(136308), Nothing, ErrorNotificationHolder.ErrorNotification)
            End If
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, Url, data)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Routes a modal page by URL and returns the text the page should use. Most branches first run
    ''' the permission check and return an empty string after a message when it matches, otherwise
    ''' process data through PageScraper and return data, one branch with a replacement applied. An
    ''' unmatched URL is logged and data returned; an exception inside routing is logged and
    ''' swallowed, leaving Sonuc as Nothing.
    ''' </summary>
    Public Function ModalSayfaAcildi(ByVal Url As String, ByVal data As String) As String
        ' Declared before Try so the outer catch can report them; several are filled only by the
        ' branch that builds session lines.
        Dim Sonuc As String = Nothing
        Dim kayit As Boolean
        Dim izin As PageScraper.BuildingPermit = Nothing
        Dim oturumlar As List(Of PageScraper.SessionInfo) = Nothing
        Dim durum As Boolean
        Dim bilgi As PageScraper.Context = Nothing
        Dim metin As String = Nothing
        Dim alan As Decimal
        Dim sira As Integer
        Dim satirlar As String() = Nothing
        Dim adet As Integer
        Dim oturum As PageScraper.SessionInfo = Nothing
        Dim hata As Exception = Nothing
        Try
            If _dialog.YeniSayfaAcildiMi_ Then
                Sonuc = data
            Else
                Try
                    Dim adres As String = Url
                    If SharedHolder048.Compare(adres, StringTable.GetString(469079), EmbeddedData.ReadInt32(136312) <> 0) = EmbeddedData.ReadInt32(136316) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136320), EmbeddedData.ReadInt32(136324)), 1, 0) = EmbeddedData.ReadInt32(136328) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(479339), EmbeddedData.ReadInt32(136332), SessionSettings.Value)
                            Return ""
                        End If
                        ' This URL saves the record through ScrapeRecord and returns data whatever
                        ' that call reports.
                        Dim okundu As Boolean = PageScraper.ScrapeRecord(data)
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(468931), EmbeddedData.ReadInt32(136336) <> 0) = EmbeddedData.ReadInt32(136340) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136344), EmbeddedData.ReadInt32(136348)), 1, 0) = EmbeddedData.ReadInt32(136352) Then
                            Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(479339), EmbeddedData.ReadInt32(136356), SessionSettings.Value)
                            Return ""
                        End If
                        ' An empty parse result is logged with data and shown as a balloon tip;
                        ' execution continues to ExportPermitRecord in either case.
                        izin = PageScraper.ParsePermit(data, Trestle.ImportForm2)
                        If QuartzHolder.IsEmpty(izin) Then
                            CommandKind.WriteLog(StringTable.GetString(479432), NickelHolder.Join(StringTable.GetString(479493), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                            Dim gosterildi As Boolean = PageScraper.ShowBalloonTip(StringTable.GetString(479504), StringTable.GetString(479527), EmbeddedData.ReadInt32(136360), EmbeddedData.ReadInt32(136364), Nothing, ErrorNotificationHolder.ErrorNotification)
                        End If
                        kayit = PageScraper.ExportPermitRecord(izin, Trestle.ImportForm2)
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(469469), EmbeddedData.ReadInt32(136368) <> 0) = EmbeddedData.ReadInt32(136372) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136376), EmbeddedData.ReadInt32(136380)), 1, 0) = EmbeddedData.ReadInt32(136384) Then
                            Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(479606), EmbeddedData.ReadInt32(136388), SessionSettings.Value)
                            Return ""
                        End If
                        Dim aktarildi As Boolean = PageScraper.ImportDocument(data, Trestle.ImportForm2)
                        ' After the import, one StringTable entry is replaced by another in the
                        ' returned text, so the page receives altered HTML rather than its input.
                        Return TypeHolder78.Replace(data, StringTable.GetString(479683), StringTable.GetString(479696))
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(469574), EmbeddedData.ReadInt32(136392) <> 0) = EmbeddedData.ReadInt32(136396) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136400), EmbeddedData.ReadInt32(136404)), 1, 0) = EmbeddedData.ReadInt32(136408) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(479707), EmbeddedData.ReadInt32(136412), SessionSettings.Value)
                            Return ""
                        End If
                        PageScraper.ScrapeRecordList(data)
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(479802), EmbeddedData.ReadInt32(136416) <> 0) = EmbeddedData.ReadInt32(136420) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136424), EmbeddedData.ReadInt32(136428)), 1, 0) = EmbeddedData.ReadInt32(136432) Then
                            Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(478445), EmbeddedData.ReadInt32(136436), SessionSettings.Value)
                            Return ""
                        End If
                        ' Both string arguments are the same StringTable entry here, whereas
                        ' PageRead passes its ilavebilgi and ParamYDS in those positions.
                        bilgi = PageScraper.ParseHtmlRecord(data, StringTable.GetString(479883), StringTable.GetString(479883), Trestle.ImportForm2)
                        oturumlar = PageScraper.ParseSessions(data, "")
                        ' When the IsEmpty result matches its stored value, the first session's
                        ' Title is converted to Decimal and written into bilgi.Area before
                        ' SaveRecord, so the saved record carries that value.
                        If If(QuartzHolder.IsEmpty(oturumlar), 1, 0) = EmbeddedData.ReadInt32(136440) Then
                            Dim ilk As PageScraper.SessionInfo = InstanceHolder043.GetItem(oturumlar, EmbeddedData.ReadInt32(136444))
                            bilgi.Area = SharedHolder58.ToDecimal(ilk.Title)
                        End If
                        Dim kaydedildi As Boolean = PageScraper.SaveRecord(bilgi, Trestle.ImportForm2)
                        ' The session test and the ApplicationNo test are joined with And, so both
                        ' are evaluated and both must match for lines to be built.
                        If (If(QuartzHolder.IsEmpty(oturumlar), 1, 0) = EmbeddedData.ReadInt32(136448)) And (If(SharedHolder048.Compare(bilgi.ApplicationNo, "", EmbeddedData.ReadInt32(136452) <> 0) = EmbeddedData.ReadInt32(136456), 1, 0) = EmbeddedData.ReadInt32(136460)) Then
                            ' The array length is the session count plus a stored integer; sira
                            ' starts at a stored index for the header and moves by a stored step
                            ' before each session line, and the length must cover every index
                            ' reached or the assignment throws IndexOutOfRangeException.
                            satirlar = StringArrayFactory.CreateArray(ChartHost.Count(oturumlar) + EmbeddedData.ReadInt32(136464))
                            sira = EmbeddedData.ReadInt32(136468)
                            If (If(QuartzHolder.IsEmpty(oturumlar), 1, 0) = EmbeddedData.ReadInt32(136472)) And (If(SharedHolder048.Compare(bilgi.ApplicationNo, "", EmbeddedData.ReadInt32(136476) <> 0) = EmbeddedData.ReadInt32(136480), 1, 0) = EmbeddedData.ReadInt32(136484)) Then
                                ' The header line places ApplicationNo, stripped of a StringTable
                                ' entry, between two StringTable pieces via TextFormatter.Join.
                                satirlar(sira) = TextFormatter.Join(StringTable.GetString(479890), TypeHolder78.Replace(bilgi.ApplicationNo, StringTable.GetString(35428), ""), StringTable.GetString(35428))
                                For Each oturum In oturumlar
                                    sira = sira + EmbeddedData.ReadInt32(136488)
                                    alan = SharedHolder58.ToDecimal(oturum.Title)
                                    ' Each session line joins fixed pieces with ApplicationNo
                                    ' twice (stripped as above), the session Timestamp formatted
                                    ' by IdFormatter twice, and bilgi.Kind converted to Integer
                                    ' and then to text.
                                    Dim parcalar As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(136492))
                                    parcalar(EmbeddedData.ReadInt32(136496)) = StringTable.GetString(479995)
                                    parcalar(EmbeddedData.ReadInt32(136500)) = TypeHolder78.Replace(bilgi.ApplicationNo, StringTable.GetString(35428), "")
                                    parcalar(EmbeddedData.ReadInt32(136504)) = StringTable.GetString(480135)
                                    parcalar(EmbeddedData.ReadInt32(136508)) = IdFormatter.Format(oturum.Timestamp)
                                    parcalar(EmbeddedData.ReadInt32(136512)) = StringTable.GetString(480162)
                                    parcalar(EmbeddedData.ReadInt32(136516)) = TypeHolder78.Replace(bilgi.ApplicationNo, StringTable.GetString(35428), "")
                                    parcalar(EmbeddedData.ReadInt32(136520)) = StringTable.GetString(62809)
                                    parcalar(EmbeddedData.ReadInt32(136524)) = IdFormatter.Format(oturum.Timestamp)
                                    parcalar(EmbeddedData.ReadInt32(136528)) = StringTable.GetString(36914)
                                    parcalar(EmbeddedData.ReadInt32(136532)) = InstanceHolder02.ToText(CInt(bilgi.Kind))
                                    parcalar(EmbeddedData.ReadInt32(136536)) = StringTable.GetString(43269)
                                    satirlar(sira) = Cobalt.Join(parcalar)
                                Next
                                ' All lines go to ExecuteCommand as its last argument with an
                                ' empty command text; a result below the stored threshold is
                                ' logged with the lines and reported in a balloon tip naming the
                                ' applicant.
                                adet = AppStartup.ExecuteCommand("", EmbeddedData.ReadInt32(136540), "", EmbeddedData.ReadInt32(136544), "", Nothing, StringTable.GetString(480314), satirlar)
                                If adet < EmbeddedData.ReadInt32(136548) Then
                                    CommandKind.WriteLog(StringTable.GetString(480331), NickelHolder.Join(StringTable.GetString(479493), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, satirlar, ErrorHolder.Error)
                                    Dim gosterildi As Boolean = PageScraper.ShowBalloonTip(StringTable.GetString(480390), TextFormatter.Join(StringTable.GetString(480409), bilgi.ApplicantName, StringTable.GetString(480446)), EmbeddedData.ReadInt32(136552), EmbeddedData.ReadInt32(136556), Nothing, ErrorNotificationHolder.ErrorNotification)
                                End If
                            Else
                                Dim cevap As Object = PageScraper.RunGuarded(StringTable.GetString(480525), NickelHolder.Join(StringTable.GetString(480568), data), Nothing, ErrorHolder.Error)
                            End If
                        End If
                        ' Written through Sable.Write for every record reaching this point,
                        ' whether or not any lines were sent.
                        Sable.Write(NickelHolder.Join(bilgi.ApplicantName, StringTable.GetString(480581)))
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(480624), EmbeddedData.ReadInt32(136560) <> 0) = EmbeddedData.ReadInt32(136564) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136568), EmbeddedData.ReadInt32(136572)), 1, 0) = EmbeddedData.ReadInt32(136576) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(480729), EmbeddedData.ReadInt32(136580), SessionSettings.Value)
                            Return ""
                        End If
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(469002), EmbeddedData.ReadInt32(136584) <> 0) = EmbeddedData.ReadInt32(136588) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136592), EmbeddedData.ReadInt32(136596)), 1, 0) = EmbeddedData.ReadInt32(136600) Then
                            Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(480816), EmbeddedData.ReadInt32(136604), SessionSettings.Value)
                            Return ""
                        End If
                        Return data
                    ElseIf If(Not (SharedHolder048.Compare(adres, StringTable.GetString(469364), EmbeddedData.ReadInt32(136608) <> 0) <> EmbeddedData.ReadInt32(136612) AndAlso SharedHolder048.Compare(adres, StringTable.GetString(480919), EmbeddedData.ReadInt32(136616) <> 0) <> EmbeddedData.ReadInt32(136620)), EmbeddedData.ReadInt32(136628), EmbeddedData.ReadInt32(136624)) <> 0 Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136632), EmbeddedData.ReadInt32(136636)), 1, 0) = EmbeddedData.ReadInt32(136640) Then
                            Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(481026), EmbeddedData.ReadInt32(136644), SessionSettings.Value)
                            Return ""
                        End If
                        ' ScrapeAndNotify's result is not kept; data is returned either way.
                        Dim bildirildi As Boolean = PageScraper.ScrapeAndNotify(data)
                        Return data
                    ElseIf If(SharedHolder048.Compare(adres, StringTable.GetString(481101), EmbeddedData.ReadInt32(136648) <> 0) <> EmbeddedData.ReadInt32(136652) AndAlso SharedHolder048.Compare(adres, StringTable.GetString(481204), EmbeddedData.ReadInt32(136656) <> 0) <> EmbeddedData.ReadInt32(136660), EmbeddedData.ReadInt32(136664), EmbeddedData.ReadInt32(136668)) <> 0 Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136672), EmbeddedData.ReadInt32(136676)), 1, 0) = EmbeddedData.ReadInt32(136680) Then
                            Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(481026), EmbeddedData.ReadInt32(136684), SessionSettings.Value)
                            Return ""
                        End If
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(481329), EmbeddedData.ReadInt32(136688) <> 0) = EmbeddedData.ReadInt32(136692) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136696), EmbeddedData.ReadInt32(136700)), 1, 0) = EmbeddedData.ReadInt32(136704) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(481428), EmbeddedData.ReadInt32(136708), SessionSettings.Value)
                            Return ""
                        End If
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(469683), EmbeddedData.ReadInt32(136712) <> 0) = EmbeddedData.ReadInt32(136716) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136720), EmbeddedData.ReadInt32(136724)), 1, 0) = EmbeddedData.ReadInt32(136728) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(481507), EmbeddedData.ReadInt32(136732), SessionSettings.Value)
                            Return ""
                        End If
                        Return data
                    ElseIf If(SharedHolder048.Compare(adres, StringTable.GetString(481586), EmbeddedData.ReadInt32(136736) <> 0) <> EmbeddedData.ReadInt32(136740) AndAlso SharedHolder048.Compare(adres, StringTable.GetString(481693), EmbeddedData.ReadInt32(136744) <> 0) <> EmbeddedData.ReadInt32(136748), EmbeddedData.ReadInt32(136752), EmbeddedData.ReadInt32(136756)) <> 0 Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136760), EmbeddedData.ReadInt32(136764)), 1, 0) = EmbeddedData.ReadInt32(136768) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(481428), EmbeddedData.ReadInt32(136772), SessionSettings.Value)
                            Return ""
                        End If
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(469782), EmbeddedData.ReadInt32(136776) <> 0) = EmbeddedData.ReadInt32(136780) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136784), EmbeddedData.ReadInt32(136788)), 1, 0) = EmbeddedData.ReadInt32(136792) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(481026), EmbeddedData.ReadInt32(136796), SessionSettings.Value)
                            Return ""
                        End If
                        Return data
                    ElseIf SharedHolder048.Compare(adres, StringTable.GetString(469275), EmbeddedData.ReadInt32(136800) <> 0) = EmbeddedData.ReadInt32(136804) Then
                        If If(ExportContext.IsAllowed(EmbeddedData.ReadInt32(136808), EmbeddedData.ReadInt32(136812)), 1, 0) = EmbeddedData.ReadInt32(136816) Then
                            Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(481026), EmbeddedData.ReadInt32(136820), SessionSettings.Value)
                            Return ""
                        End If
                        ' SendPageEmail's result is not kept; data is returned either way.
                        Dim gonderildi As Boolean = PageScraper.SendPageEmail(data)
                        Return data
                    End If
                    ' Reached only when no URL branch matched, since each matched branch returns;
                    ' the URL and data are logged, a message follows when PhotoHolder046.Check is
                    ' True, and data is returned unchanged.
                    Dim yazildi As Boolean = CommandKind.WriteLog(StringTable.GetString(481800), SharedHolder432.Join(StringTable.GetString(481849), Url, StringTable.GetString(481858), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                    If PhotoHolder046.Check() Then MessageBoxHelper.ShowMessage(StringTable.GetString(481875), EmbeddedData.ReadInt32(136824), SessionSettings.Value)
                    Sonuc = data
                Catch ex As Exception
                    ' Routing exceptions are logged with their message and data and not rethrown;
                    ' Sonuc is still Nothing here, so the caller receives Nothing.
                    hata = ex
                    Dim yazildi As Boolean = CommandKind.WriteLog(StringTable.GetString(481916), SharedHolder432.Join(StringTable.GetString(481965), InstanceHolder403.GetMessage(hata), StringTable.GetString(481858), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                End Try
            End If
            Return Sonuc
        Catch ex As Exception
            ' Every local, including the swallowed inner exception, is placed at a stored index
            ' and reported with the exception before it is rethrown.
            Dim _array As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(136828))
            _array(EmbeddedData.ReadInt32(136832)) = Me
            _array(EmbeddedData.ReadInt32(136836)) = Url
            _array(EmbeddedData.ReadInt32(136840)) = data
            _array(EmbeddedData.ReadInt32(136844)) = Sonuc
            _array(EmbeddedData.ReadInt32(136848)) = kayit
            _array(EmbeddedData.ReadInt32(136852)) = izin
            _array(EmbeddedData.ReadInt32(136856)) = oturumlar
            _array(EmbeddedData.ReadInt32(136860)) = durum
            _array(EmbeddedData.ReadInt32(136864)) = bilgi
            _array(EmbeddedData.ReadInt32(136868)) = metin
            _array(EmbeddedData.ReadInt32(136872)) = alan
            _array(EmbeddedData.ReadInt32(136876)) = sira
            _array(EmbeddedData.ReadInt32(136880)) = satirlar
            _array(EmbeddedData.ReadInt32(136884)) = adet
            _array(EmbeddedData.ReadInt32(136888)) = oturum
            _array(EmbeddedData.ReadInt32(136892)) = hata
            ErrorReporter.ReportWithLocals(ex, _array)
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Handles a page the script finished reading, chosen by page name: one name parses and exports
    ''' a permit and may drop the current item from the dialog's pending list, another parses and
    ''' saves a record using the two optional values, and a third is accepted without action. A
    ''' trace line is written first, and nothing happens while the dialog flags a new page.
    ''' </summary>
    Public Sub PageRead(ByVal page As String, ByVal data As String, Optional ByVal ilavebilgi As String = "", Optional ByVal ParamYDS As String = "")
        Dim kayit As Boolean
        Dim izin As PageScraper.BuildingPermit = Nothing
        Dim hata As Exception = Nothing
        Dim kaydedildi As Boolean
        Dim bilgi As PageScraper.Context = Nothing
        Try
            If _dialog.YeniSayfaAcildiMi_ Then Exit Sub
            ' The trace line interleaves StringTable labels with the page name and both optional
            ' values, which default to empty strings.
            Dim parcalar As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(136896))
            parcalar(EmbeddedData.ReadInt32(136900)) = StringTable.GetString(481974)
            parcalar(EmbeddedData.ReadInt32(136904)) = page
            parcalar(EmbeddedData.ReadInt32(136908)) = StringTable.GetString(482037)
            parcalar(EmbeddedData.ReadInt32(136912)) = ilavebilgi
            parcalar(EmbeddedData.ReadInt32(136916)) = StringTable.GetString(482070)
            parcalar(EmbeddedData.ReadInt32(136920)) = ParamYDS
            Sable.Write(Cobalt.Join(parcalar))

            Dim sayfa As String = page
            ' The same StringTable entry opens a Gorevsonucu branch; here it drives the permit
            ' path.
            If SharedHolder048.Compare(sayfa, StringTable.GetString(200765), EmbeddedData.ReadInt32(136924) <> 0) = EmbeddedData.ReadInt32(136928) Then
                ' An empty permit is logged and shown as a balloon tip, and ExportPermitRecord
                ' still runs with it after that.
                izin = PageScraper.ParsePermit(data, Trestle.ImportForm2)
                If QuartzHolder.IsEmpty(izin) Then
                    Dim yazildi As Boolean = CommandKind.WriteLog(StringTable.GetString(482099), NickelHolder.Join(StringTable.GetString(479493), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                    Dim gosterildi As Boolean = PageScraper.ShowBalloonTip(StringTable.GetString(482138), StringTable.GetString(482147), EmbeddedData.ReadInt32(136932), EmbeddedData.ReadInt32(136936), Nothing, ErrorNotificationHolder.ErrorNotification)
                End If
                Try

                Catch ex As Exception
                    hata = ex
                End Try
                kayit = PageScraper.ExportPermitRecord(izin, Trestle.ImportForm2)
                ' kayit as 0 or 1 is compared with a stored value to decide whether a failure is
                ' logged and a balloon shows the permit's YibfNo.
                If If(kayit, 1, 0) = EmbeddedData.ReadInt32(136940) Then
                    Dim yazildi As Boolean = CommandKind.WriteLog(StringTable.GetString(482226), NickelHolder.Join(StringTable.GetString(479493), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                    Dim gosterildi As Boolean = PageScraper.ShowBalloonTip(StringTable.GetString(482263), NickelHolder.Join(InstanceHolder02.ToText(izin.YibfNo), StringTable.GetString(482274)), EmbeddedData.ReadInt32(136944), EmbeddedData.ReadInt32(136948), Nothing, ErrorNotificationHolder.ErrorNotification)
                End If
                ' When Nesnetip equals a stored value and the pending list has more entries than a
                ' stored count, the entry found by matching Veritabanicagir is removed, Nesnetip
                ' is set to another stored value and Resimvarmi runs; And evaluates the count even
                ' when the first test fails.
                If (_dialog.Nesnetip = EmbeddedData.ReadInt32(136952)) And (SharedInstanceHolder058.Count(UriFactory.GetItems(_dialog.Bekleyenler)) > EmbeddedData.ReadInt32(136956)) Then
                    SharedInstanceHolder050.Remove(UriFactory.GetItems(_dialog.Bekleyenler), InstanceHolder024.Find(UriFactory.GetItems(_dialog.Bekleyenler), _dialog.Veritabanicagir))
                    _dialog.Nesnetip = EmbeddedData.ReadInt32(136960)
                    _dialog.Resimvarmi()
                End If
            ElseIf SharedHolder048.Compare(sayfa, StringTable.GetString(200748), EmbeddedData.ReadInt32(136964) <> 0) = EmbeddedData.ReadInt32(136968) Then
                ' The optional ilavebilgi and ParamYDS feed the record parser here, and
                ' SaveRecord's result is kept only for the error report.
                bilgi = PageScraper.ParseHtmlRecord(data, ilavebilgi, ParamYDS, Trestle.ImportForm2)
                kaydedildi = PageScraper.SaveRecord(bilgi, Trestle.ImportForm2)
            ElseIf SharedHolder048.Compare(sayfa, StringTable.GetString(478763), EmbeddedData.ReadInt32(136972) <> 0) = EmbeddedData.ReadInt32(136976) Then
            Else
                ' Unknown page names only show a message when PhotoHolder046.Check is True.
                If PhotoHolder046.Check() Then
                    Dim cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(481875), EmbeddedData.ReadInt32(136980), SessionSettings.Value)
                End If
            End If
        Catch ex As Exception
            ' The report gets all arguments, both results, the parsed permit and record, and the
            ' captured inner exception.
            ErrorReporter.ReportPageError(ex, Me, page, data, ilavebilgi, ParamYDS, kayit, izin, hata, kaydedildi, bilgi)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Exceptions are reported through ReportClickError with only this instance, then rethrown.
    ''' </summary>
    Public Sub SayfadakiKaydetButonunuBulveBas()
        Try

        Catch ex As Exception
            ErrorReporter.ReportClickError(ex, Me)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Receives an error number and message; exceptions are logged with both through
    ''' LogClosingException and rethrown.
    ''' </summary>
    Public Sub HataBildir(ByVal Hatano As String, ByVal mesaj As String)
        Try

        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, Hatano, mesaj)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Receives a status and data; exceptions are logged with both through LogClosingException and
    ''' rethrown.
    ''' </summary>
    Public Sub DuruTest(ByVal durum As String, ByVal data As String)
        Try

        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, durum, data)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Shows a script error to the user: message, URL, line and column are interleaved with
    ''' StringTable labels into one message box with a StringTable title; errorn only reaches the
    ''' error report.
    ''' </summary>
    Public Sub windowshata(ByVal msg As String, ByVal url As String, ByVal line As String, ByVal col As String, ByVal errorn As String)
        Try
            Dim arr As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(136984))
            arr(EmbeddedData.ReadInt32(136988)) = StringTable.GetString(482492)
            arr(EmbeddedData.ReadInt32(136992)) = msg
            arr(EmbeddedData.ReadInt32(136996)) = StringTable.GetString(482505)
            arr(EmbeddedData.ReadInt32(137000)) = url
            arr(EmbeddedData.ReadInt32(137004)) = StringTable.GetString(482522)
            arr(EmbeddedData.ReadInt32(137008)) = line
            arr(EmbeddedData.ReadInt32(137012)) = StringTable.GetString(482541)
            arr(EmbeddedData.ReadInt32(137016)) = col

            Dim showmessage As MsgBoxResult = MessageBoxHelper.ShowMessage(Cobalt.Join(arr), EmbeddedData.ReadInt32(137020), StringTable.GetString(267228))

        Catch ex As Exception
            ErrorReporter.ReportScriptError(ex, Me, msg, url, line, col, errorn)
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Routes a form result by element name and returns text for the page: data unchanged while the
    ''' dialog flags a new page or after a routing failure, otherwise whatever the branch leaves in
    ''' EklenecekData.
    ''' </summary>
    Public Function formsonuc(ByVal data As String, ByVal element As String) As String
        Dim Sonuc As String = Nothing
        Dim EklenecekData As String = Nothing
        Dim doc_ As HtmlAgilityPack.HtmlDocument = Nothing
        Dim rows_ As IEnumerable(Of HtmlNode) = Nothing
        Dim tbl As HtmlNodeCollection = Nothing
        Dim hata As Exception = Nothing
        Try
            EklenecekData = data
            If _dialog.YeniSayfaAcildiMi_ Then
                Sonuc = data
            Else
                Try
                    Dim eleman As String = element
                    If SharedHolder048.Compare(eleman, StringTable.GetString(482558), EmbeddedData.ReadInt32(137024) <> 0) = EmbeddedData.ReadInt32(137028) Then
                        ' The case is chosen by Nesnetip minus a stored offset, so labels 1, 0 and
                        ' 10 are relative to it; case 0 does nothing and returns data, and any
                        ' other difference replaces the text with ScrapeContent's output.
                        Select Case _dialog.Nesnetip - EmbeddedData.ReadInt32(137032)
                            Case 1
                                ' Inside case 1 Nesnetip is tested again against two stored values
                                ' with Or, and the table is parsed only when one of those also
                                ' matches.
                                If (_dialog.Nesnetip = EmbeddedData.ReadInt32(137036)) Or (_dialog.Nesnetip = EmbeddedData.ReadInt32(137040)) Then
                                    doc_ = ImageHost.Create()
                                    StripHost.Load(doc_, data)
                                    tbl = NodeSelector.Select(SlotHolder146.GetRoot(doc_), StringTable.GetString(482587))
                                    ' When the node count equals the stored value, Sonuc is
                                    ' returned while still Nothing, not the original data.
                                    If If(InstanceHolder87.Count(tbl) = EmbeddedData.ReadInt32(137044), 1, 0) = EmbeddedData.ReadInt32(137048) Then
                                        Return Sonuc
                                    End If
                                    rows_ = ProtectedHolder83.Descendants(tbl, StringTable.GetString(478941))
                                    ' The row count is checked twice: equal to one stored value
                                    ' shows the converted Durum.Kimlik through
                                    ' ResultNotifier.Show, below another logs the data and shows a
                                    ' balloon tip, and any other count does nothing.
                                    If rows_.Count() = EmbeddedData.ReadInt32(137052) Then
                                        ResultNotifier.Show(_dialog, InstanceHolder402.Convert(SharedHolder151.Convert(_dialog.Durum.Kimlik)), EmbeddedData.ReadInt32(137056) <> 0)
                                    ElseIf rows_.Count() < EmbeddedData.ReadInt32(137060) Then
                                        Dim yazildi As Boolean = CommandKind.WriteLog(StringTable.GetString(482708), NickelHolder.Join(StringTable.GetString(479493), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                                        Dim gosterildi As Boolean = PageScraper.ShowBalloonTip(StringTable.GetString(482741), StringTable.GetString(482756), EmbeddedData.ReadInt32(137064), EmbeddedData.ReadInt32(137068), Nothing, ErrorNotificationHolder.ErrorNotification)
                                    End If
                                End If
                            Case 0
                            Case 10
                                ' ProcessStatusPage receives the current Nesnetip and data; only a
                                ' True result triggers ResultNotifier.Show.
                                If PageScraper.ProcessStatusPage(_dialog.Nesnetip, data) Then ResultNotifier.Show(_dialog, InstanceHolder402.Convert(SharedHolder151.Convert(_dialog.Durum.Kimlik)), EmbeddedData.ReadInt32(137072) <> 0)
                            Case Else
                                EklenecekData = PageScraper.ScrapeContent(_dialog, data)
                        End Select
                    ElseIf SharedHolder048.Compare(eleman, StringTable.GetString(482793), EmbeddedData.ReadInt32(137076) <> 0) = EmbeddedData.ReadInt32(137080) Then
                        ' ReadTable's output becomes the returned text, and ExtractTableText then
                        ' runs on the original data with its result discarded.
                        EklenecekData = PageScraper.ReadTable(_dialog, data)
                        PageScraper.ExtractTableText(data)
                    ElseIf SharedHolder048.Compare(eleman, StringTable.GetString(482826), EmbeddedData.ReadInt32(137084) <> 0) = EmbeddedData.ReadInt32(137088) Then
                        EklenecekData = PageScraper.ScrapePage(_dialog, data)
                    ElseIf PhotoHolder046.Check() Then
                        MessageBoxHelper.ShowMessage(NickelHolder.Join(StringTable.GetString(482851), element), EmbeddedData.ReadInt32(137092), SessionSettings.Value)
                    End If
                    Sonuc = EklenecekData
                Catch ex As Exception
                    ' Routing failures are logged with their message and data and swallowed; Sonuc
                    ' becomes the original data so the page still receives its input.
                    hata = ex
                    Dim yazildi As Boolean = CommandKind.WriteLog(StringTable.GetString(482876), SharedHolder432.Join(StringTable.GetString(482907), InstanceHolder403.GetMessage(hata), StringTable.GetString(482928), data), ExportContext.AuthCredentials.Kayit, ExportContext.AuthCredentials.Bilgi, Nothing, ErrorHolder.Error)
                    Sonuc = data
                End Try
            End If
            Return Sonuc
        Catch ex As Exception
            ErrorReporter.ReportFormResultError(ex, Me, data, element, Sonuc, EklenecekData, doc_, rows_, tbl, hata)
            Throw

        End Try
    End Function
    ''' <summary>
    ''' Shows Aciklama in a message box with a fixed StringTable title; exceptions go to
    ''' HandleFormError with the text and are rethrown.
    ''' </summary>
    Public Sub MesajAc(ByVal Aciklama As String)
        Try
            Dim showmessage As MsgBoxResult = MessageBoxHelper.ShowMessage(Aciklama, EmbeddedData.ReadInt32(137096), StringTable.GetString(473001))
        Catch ex As Exception
            ErrorReporter.HandleFormError(ex, Me, Aciklama)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' While the dialog does not flag a new page, the URL is compared with two StringTable entries,
    ''' and a URL matching neither is shown in a message when PhotoHolder046.Check is True.
    ''' </summary>
    Public Function ModalAc(ByVal _url As String, ByVal _param As String, ByVal _modal As String, ByVal data As String) As String
        Dim Sonuc As String = Nothing
        Try
            If Not _dialog.YeniSayfaAcildiMi_ Then
                Dim adres As String = _url
                If SharedHolder048.Compare(adres, StringTable.GetString(482943), EmbeddedData.ReadInt32(137100) <> 0) = EmbeddedData.ReadInt32(137104) Then

                ElseIf SharedHolder048.Compare(adres, StringTable.GetString(483079), EmbeddedData.ReadInt32(137108) <> 0) = EmbeddedData.ReadInt32(137112) Then

                ElseIf PhotoHolder046.Check() Then
                    MessageBoxHelper.ShowMessage(_url, EmbeddedData.ReadInt32(137116), SessionSettings.Value)
                End If
            End If
            Return Sonuc
        Catch ex As Exception
            ErrorReporter.ReportScriptError(ex, Me, _url, _param, _modal, data, Sonuc)
            Throw
        End Try
    End Function

End Class
