''' <summary>
''' Exposes callbacks that a hosted web page can invoke through COM (the class is ComVisible) and
''' turns each one into work on the host form held in _host. Most handlers follow the same pattern:
''' log a message to the host with AppendLogEntry, write a timestamped copy through
''' DefaultHolder03.Write, then change host state such as CurrentMode, CurrentRecord, ShowWarnings
''' or Messages. They then continue the host's work through ProcessPendingRows, HandleLookupChange
''' or ElementHelper. Failures inside a callback go to ExceptionReporter with the call's arguments
''' and are rethrown. HataBildir is the shared failure path, and SayfadakiKaydetButonunuBulveBas is
''' the shared step that clicks an element in the _browser document.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
Public NotInheritable Class BrowserBridge
    ''' <summary>
    ''' Document source for SayfadakiKaydetButonunuBulveBas; DuruTest instead uses the host's own
    ''' Browser property.
    ''' </summary>
    Private _browser As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Read and changed by nearly every handler, so it must be set before the page makes its first
    ''' callback.
    ''' </summary>
    Private _host As MainForm2
    ''' <summary>
    ''' Converts the form through UsedTypeSeventeenCaster and keeps it with the browser for the
    ''' lifetime of the bridge.
    ''' </summary>
    Sub New(ByVal frm As Form, ByVal wbr As System.Windows.Forms.WebBrowser, ByVal Rb As DocumentFormatEnum.DownloadOptions)
        _host = UsedTypeSeventeenCaster.ToUsedTypeSeventeen(frm)
        _browser = wbr
    End Sub
    Sub AjaxSuccess(ByVal caller As String, ByVal result As String, ByVal status As String, ByVal xhr As String)
        Try

        Catch ex As Exception
            ExceptionReporter.ReportException(ex, Me, caller, result, status, xhr)
            ' Throw with no argument rethrows the same exception with its stack trace intact, so
            ' the page-side caller still sees the failure after it has been reported.
            Throw
        End Try
    End Sub

    Sub AjaxComplete(ByVal caller As String, ByVal xhr As String, ByVal status As String)
        Try

        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, caller, xhr, status)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns a fixed Boolean read from embedded data, so the answer does not depend on the
    ''' arguments.
    ''' </summary>
    Function AjaxBefore(ByVal caller As String, ByVal xhr As String, ByVal opts As String) As Boolean
        Try
            AjaxBefore = EmbeddedData.ReadInt32(151368) <> 0
            Return AjaxBefore
        Catch ex As Exception
            ' Assigning to the function name sets its implicit return variable, so the reporter
            ' gets the value assigned so far, or False if ReadInt32 failed first.
            ExceptionReporter.ReportException(ex, Me, caller, xhr, opts, AjaxBefore)
            Throw
        End Try
    End Function

    Sub AjaxError(ByVal caller As String, ByVal jqXHR As String, ByVal textStatus As String, ByVal errorThrown As String)
        Try

        Catch ex As Exception
            ExceptionReporter.ReportException(ex, Me, caller, jqXHR, textStatus, errorThrown)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' When the error flag is set, warnings are configured and the current record is dropped
    ''' through HataBildir. Otherwise, only a MenuAdi equal to one fixed string is acted on.
    ''' </summary>
    Sub YeniTabAcildi(ByVal Hatavarmi As Boolean, ByVal MenuAdi As String, ByVal data As String, ByVal Action As String)
        Try
            If Hatavarmi Then
                _host.ShowWarnings = EmbeddedData.ReadInt32(151372) <> 0
                HataBildir(StringTable.GetString(529904), StringTable.GetString(529923))
            Else
                ' The match test compares the Compare result against a number read from embedded
                ' data, not against a literal.
                If SharedHolder048.Compare(MenuAdi, StringTable.GetString(475610), EmbeddedData.ReadInt32(151376) <> 0) = EmbeddedData.ReadInt32(151380) Then
                    _host.AppendLogEntry(StringTable.GetString(529958))
                    DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(530001)))
                    ' Or evaluates both comparisons, and either match of SelectedChoice lets the
                    ' page data through to HandleLookupChange.
                    If CInt(_host.SelectedChoice) = EmbeddedData.ReadInt32(151384) Or CInt(_host.SelectedChoice) = EmbeddedData.ReadInt32(151388) Then
                        ' CurrentRecord must not be Nothing here; otherwise the
                        ' NullReferenceException is reported and rethrown.
                        _host.HandleLookupChange(_host.CurrentRecord.Id, data)
                    End If
                End If

            End If
        Catch ex As Exception
            ExceptionReporter.ReportException(ex, Me, Hatavarmi, MenuAdi, data, Action)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Follows the success branch of YeniTabAcildi, but has no page data and passes an empty string
    ''' instead.
    ''' </summary>
    Sub TabAktifEdildi(ByVal MenuAdi As String, ByVal Action As String)
        Try
            If SharedHolder048.Compare(MenuAdi, StringTable.GetString(475610), EmbeddedData.ReadInt32(151392) <> 0) = EmbeddedData.ReadInt32(151396) Then
                _host.AppendLogEntry(StringTable.GetString(530054))
                DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(530109)))
                If CInt(_host.SelectedChoice) = EmbeddedData.ReadInt32(151400) Or CInt(_host.SelectedChoice) = EmbeddedData.ReadInt32(151404) Then
                    _host.HandleLookupChange(_host.CurrentRecord.Id, "")
                End If

            End If
        Catch ex As Exception
            ' Uses LogClosingException rather than ReportException, but still rethrows after
            ' reporting.
            ExceptionReporter.LogClosingException(ex, Me, MenuAdi, Action)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' On success the handler only logs. On failure it shows the page's message against the current
    ''' record's Code and resumes pending rows.
    ''' </summary>
    Sub ResimGonderimSonuc(ByVal sonuc As Boolean, ByVal SonucMesaj As String)
        Try
            If sonuc Then
                _host.AppendLogEntry(StringTable.GetString(530174))
                DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(530247)))
            Else
                _host.ShowMessage(SonucMesaj, EmbeddedData.ReadInt32(151408) <> 0, _host.CurrentRecord.Code)
                _host.ProcessPendingRows(EmbeddedData.ReadInt32(151412) <> 0)
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sonuc, SonucMesaj)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' On success it moves to a new page step and clicks the save element. On failure it stores the
    ''' message for the current record and does not resume row processing here.
    ''' </summary>
    Sub ResimYuklemeKontrol(ByVal sonuc As Boolean, ByVal SonucMesaj As String)
        Try
            If sonuc Then
                _host.AppendLogEntry(StringTable.GetString(530324))
                DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(530458)))
                ' DuruTest branches on CurrentMode, so the step set before the click decides how a
                ' later status callback is handled.
                _host.CurrentMode = CType(EmbeddedData.ReadInt32(151416), DocumentFormatEnum.PageStep)
                SayfadakiKaydetButonunuBulveBas()
            Else
                ' Both values are stored under the current record's Code in the host's Messages,
                ' keyed by two fixed strings.
                SessionTokens.SetValue(_host.Messages, _host.CurrentRecord.Code, StringTable.GetString(473024), SonucMesaj)
                SessionTokens.SetValue(_host.Messages, _host.CurrentRecord.Code, StringTable.GetString(112392), EmbeddedData.ReadInt32(151420))
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sonuc, SonucMesaj)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Searches the browser document for elements with one tag name and acts only on the first
    ''' whose text matches a fixed value. If none match, it does nothing and reports nothing.
    ''' </summary>
    Sub SayfadakiKaydetButonunuBulveBas()
        Dim HTMLdokumanCollection As HtmlElementCollection
        Dim ch As HtmlElement
        ' Used as the catch variable of the inner Try, so it keeps the caught exception and can be
        ' passed to the outer reporter.
        Dim hata As Exception
        Try
            Try
                HTMLdokumanCollection = InstanceHolder652.GetElementsByTagName(ProtectedHolder72.GetDocument(_browser), StringTable.GetString(530596))
                For Each ch In HTMLdokumanCollection
                    If SharedHolder048.Compare(TypeHolder106.ToText(SharedHolder151.Read(SharedHolder81.Read(ch))), StringTable.GetString(530609), EmbeddedData.ReadInt32(151432) <> 0) = EmbeddedData.ReadInt32(151436) Then
                        _host.AppendLogEntry(StringTable.GetString(530622))
                        DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(530697)))
                        ' The result of the invocation is discarded, and Exit For keeps any later
                        ' matching element from being clicked.
                        Dim sonuc As Object = ProtectedInstanceHolder022.Invoke(ch, StringTable.GetString(530782))
                        Exit For
                    End If
                Next
            Catch hata
                ' A failure while finding or clicking the element abandons the current record and
                ' resumes pending rows instead of propagating.
                HataBildir(StringTable.GetString(530793), StringTable.GetString(530812))
                _host.CurrentRecord = Nothing
                _host.ProcessPendingRows(EmbeddedData.ReadInt32(151444) <> 0)
            End Try
        Catch ex As Exception
            ' Reached only if the inner Catch block itself throws. Here ch holds the last element
            ' visited, or Nothing if the loop never ran.
            ExceptionReporter.HandleItemClickError(ex, Me, HTMLdokumanCollection, ch, hata)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Shared failure path: it logs the error number and message twice, raises it through
    ''' PageScraper.RunGuarded, then clears CurrentRecord and resumes pending rows.
    ''' </summary>
    Sub HataBildir(ByVal Hatano As String, ByVal mesaj As String)
        Try
            _host.AppendLogEntry(SharedHolder432.Concat(StringTable.GetString(530881), Hatano, StringTable.GetString(272940), mesaj))

            ' The array size and every slot index come from embedded data, so the order of the
            ' parts in the combined text follows those numbers, not the order of the statements.
            ' An index outside the size throws IndexOutOfRangeException.
            Dim sorgu As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(151448))
            sorgu(EmbeddedData.ReadInt32(151452)) = Atoll.ToText(ThistleHolder.GetNow())
            sorgu(EmbeddedData.ReadInt32(151456)) = StringTable.GetString(530881)
            sorgu(EmbeddedData.ReadInt32(151460)) = Hatano
            sorgu(EmbeddedData.ReadInt32(151464)) = StringTable.GetString(272940)
            sorgu(EmbeddedData.ReadInt32(151468)) = mesaj
            sorgu(EmbeddedData.ReadInt32(151472)) = StringTable.GetString(20604)
            DefaultHolder03.Write(Cobalt.Combine(sorgu))

            ' The first argument is a fixed label joined to the error number, and the message goes
            ' through unchanged.
            PageScraper.RunGuarded(NickelHolder.Concat(StringTable.GetString(530910), Hatano), mesaj, Nothing, ErrorHolder.Error)
            _host.ShowWarnings = EmbeddedData.ReadInt32(151476) <> 0
            ' CurrentRecord is cleared before ProcessPendingRows runs, so that call sees no
            ' current record.
            _host.CurrentRecord = Nothing
            _host.ProcessPendingRows(EmbeddedData.ReadInt32(151480) <> 0)
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, Hatano, mesaj)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' The Try block is empty, so the implicit return variable is never assigned and callers get
    ''' Nothing.
    ''' </summary>
    Function formsonuc(ByVal data As String, ByVal element As String) As String
        Try
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, data, element, formsonuc)
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Dispatches on the page's status string against three fixed values; any other status is only
    ''' shown in a message box. In the first and third cases, the action taken depends on the host's
    ''' CurrentMode.
    ''' </summary>
    Sub DuruTest(ByVal durum As String, ByVal data As String)
        Try
            _host.AppendLogEntry(NickelHolder.Concat(StringTable.GetString(530959), durum))
            DefaultHolder03.Write(SharedHolder432.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(530959), durum, StringTable.GetString(20604)))
            Dim secilenDurum As String = durum
            Dim aktifAdim As DocumentFormatEnum.PageStep
            If SharedHolder048.Compare(secilenDurum, StringTable.GetString(531032), EmbeddedData.ReadInt32(151484) <> 0) = EmbeddedData.ReadInt32(151488) Then
                ' If CurrentMode matches none of the three numbers, the status is logged and
                ' nothing else happens.
                If CInt(_host.CurrentMode) = EmbeddedData.ReadInt32(151492) Then
                    _host.AppendLogEntry(StringTable.GetString(531069))
                    DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(531178)))
                    ElementHelper.ProcessSave(_host)
                ElseIf CInt(_host.CurrentMode) = EmbeddedData.ReadInt32(151496) Then
                    _host.AppendLogEntry(StringTable.GetString(531291))
                    DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(531394)))
                    ' The page status is recorded against the current record, and processing moves
                    ' on to the pending rows.
                    _host.ShowMessage(StringTable.GetString(531501), EmbeddedData.ReadInt32(151500) <> 0, _host.CurrentRecord.Code)
                    _host.ProcessPendingRows(EmbeddedData.ReadInt32(151504) <> 0)
                ElseIf CInt(_host.CurrentMode) = EmbeddedData.ReadInt32(151508) Then
                    _host.AppendLogEntry(StringTable.GetString(531590))
                    DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(531695)))
                    _host.ShowMessage(StringTable.GetString(531804), EmbeddedData.ReadInt32(151512) <> 0, _host.CurrentRecord.Code)
                    _host.ProcessPendingRows(EmbeddedData.ReadInt32(151516) <> 0)
                End If
            ElseIf SharedHolder048.Compare(secilenDurum, StringTable.GetString(531903), EmbeddedData.ReadInt32(151520) <> 0) = EmbeddedData.ReadInt32(151524) Then

            ElseIf SharedHolder048.Compare(secilenDurum, StringTable.GetString(531924), EmbeddedData.ReadInt32(151528) <> 0) = EmbeddedData.ReadInt32(151532) Then
                ' The branch is chosen by the step at entry, and each branch then moves
                ' CurrentMode to a new step.
                aktifAdim = _host.CurrentMode
                If CInt(aktifAdim) = EmbeddedData.ReadInt32(151536) Then
                    _host.CurrentMode = CType(EmbeddedData.ReadInt32(151540), DocumentFormatEnum.PageStep)
                    _host.AppendLogEntry(NickelHolder.Concat(StringTable.GetString(531953), durum))
                    DefaultHolder03.Write(SharedHolder432.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(532020), durum, StringTable.GetString(20604)))
                    ' CurrentMode is updated before ProcessRead is called, so anything ProcessRead
                    ' reads from the host already has the new step.
                    ElementHelper.ProcessRead(_host)
                ElseIf CInt(aktifAdim) = EmbeddedData.ReadInt32(151544) Then
                    _host.AppendLogEntry(StringTable.GetString(532093))
                    DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(532279)))
                    _host.CurrentMode = CType(EmbeddedData.ReadInt32(151548), DocumentFormatEnum.PageStep)
                    ' Runs a fixed script in the document of the host's Browser rather than the
                    ' _browser field.
                    SharedInstanceHolder036.RunScript(ProtectedHolder72.GetDocument(_host.Browser), StringTable.GetString(532469))
                End If
            Else
                ' The raw status is shown to the user only when AccessFlags reports the feature as
                ' enabled.
                If AccessFlags.IsEnabled() Then MessageBoxHelper.ShowMessage(durum, CType(EmbeddedData.ReadInt32(151552), MsgBoxStyle), SessionSettings.Value)
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, durum, data)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Logs the page message and stores it, with a flag, for the current record; CurrentRecord must
    ''' not be Nothing here.
    ''' </summary>
    Sub MesajAc(ByVal Aciklama As String)
        Try
            _host.AppendLogEntry(NickelHolder.Concat(StringTable.GetString(532540), Aciklama))
            DefaultHolder03.Write(SharedHolder432.Concat(Atoll.ToText(ThistleHolder.GetNow()), StringTable.GetString(532540), Aciklama, StringTable.GetString(20604)))
            SessionTokens.SetValue(_host.Messages, _host.CurrentRecord.Code, StringTable.GetString(473024), Aciklama)
            SessionTokens.SetValue(_host.Messages, _host.CurrentRecord.Code, StringTable.GetString(112392), EmbeddedData.ReadInt32(151560) <> 0)
        Catch ex As Exception
            ExceptionReporter.HandleFormError(ex, Me, Aciklama)
            Throw

        End Try
    End Sub
    ''' <summary>
    ''' Compares one attribute of the element with a fixed value; if the comparison throws, the
    ''' reporter receives the default False.
    ''' </summary>
    Private Shared Function IsSaveButton(ByVal e As HtmlElement) As Boolean
        Try
            IsSaveButton = SharedHolder048.Compare(SlotHolder055.GetAttribute(e, StringTable.GetString(532634)), StringTable.GetString(532643), EmbeddedData.ReadInt32(151572) <> 0) = EmbeddedData.ReadInt32(151576)
            Return IsSaveButton
        Catch ex As Exception
            ExceptionReporter.HandleFormError(ex, e, IsSaveButton)
            Throw
        End Try
    End Function
End Class
