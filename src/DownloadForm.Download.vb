' DownloadForm's update download and the follow-up once the file is on disk. DownloadUpdate maps
' the selector text to _remoteVersion, builds the download URI and a local target path, checks
' that target, then starts the transfer on _webClient. ReportDownloadResult later reads
' _downloadedFile, which only DownloadUpdate assigns, so DownloadUpdate must run first. If the
' file exists, ReportDownloadResult writes a message built from e and _appName into it and calls
' SetUpDatabase(e). Both methods catch every exception, call InstanceHolder252.SetError, show a
' message box and finish with SharedInstanceHolder121.ClearError.
Partial Public NotInheritable Class DownloadForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' DownloadUpdate passes this client to StartDownload; it is not created or disposed here.
    ''' </summary>
    Dim _webClient As Net.WebClient
    Dim _sourceUrl As String
    ''' <summary>
    ''' Set only when the 64-bit check is true; _fallbackPath is its counterpart for the other case.
    ''' Each is rebuilt on every call that takes its branch.
    ''' </summary>
    Dim _downloadPath As String
    Dim _fallbackPath As String

    Dim _appName As String
    ''' <summary>
    ''' Set only when the selector text matches one of the four compared strings. Otherwise it keeps
    ''' its earlier value, which is Nothing before any match.
    ''' </summary>
    Dim _remoteVersion As String
    Private Function DownloadUpdate() As Boolean
        Try
            Dim selection As String
            selection = ReaderHost.ReadText(VersionSelector)
            ' The first matching comparison wins and the later ones are skipped. A selection that
            ' matches none falls through with _remoteVersion unchanged, and that value is still
            ' used in the local path below.
            If SharedHolder048.Compare(selection, StringTable.GetString(95091), EmbeddedData.ReadInt32(18460) <> 0) = EmbeddedData.ReadInt32(18464) Then
                _remoteVersion = StringTable.GetString(97280)
            ElseIf SharedHolder048.Compare(selection, StringTable.GetString(97289), EmbeddedData.ReadInt32(18468) <> 0) = EmbeddedData.ReadInt32(18472) Then
                _remoteVersion = StringTable.GetString(97372)
            ElseIf SharedHolder048.Compare(selection, StringTable.GetString(94981), EmbeddedData.ReadInt32(18476) <> 0) = EmbeddedData.ReadInt32(18480) Then
                _remoteVersion = StringTable.GetString(97381)
            ElseIf SharedHolder048.Compare(selection, StringTable.GetString(95174), EmbeddedData.ReadInt32(18484) <> 0) = EmbeddedData.ReadInt32(18488) Then
                _remoteVersion = StringTable.GetString(97390)
            End If
            Dim downloadUri As Uri
            ' On this index, _sourceUrl is used as the URI without change. The other two branches
            ' build the URI from a fixed prefix, _remoteVersion and a suffix that depends on
            ' whether the OS is 64-bit.
            If LightHost.GetIndex(VersionSelector) = EmbeddedData.ReadInt32(18492) Then
                downloadUri = SlotHolder034.CreateUri(_sourceUrl)
            ElseIf PlatformCheck.Is64BitOperatingSystem() Then
                _downloadPath = TextFormatter.Combine(StringTable.GetString(97399), _remoteVersion, StringTable.GetString(97506))
                downloadUri = SlotHolder034.CreateUri(_downloadPath)
            Else
                _fallbackPath = TextFormatter.Combine(StringTable.GetString(97399), _remoteVersion, StringTable.GetString(97547))
                downloadUri = SlotHolder034.CreateUri(_fallbackPath)
            End If

            ' Five parts are joined in order: base path, a fixed piece, version, a fixed piece,
            ' and the file-name part of the URI path. If the URI path ends in setup.exe, the
            ' target path also ends in setup.exe.
            Dim mesaj() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(18496))
            mesaj(EmbeddedData.ReadInt32(18500)) = InstanceHolder0432.GetBasePath()
            mesaj(EmbeddedData.ReadInt32(18504)) = StringTable.GetString(97592)
            mesaj(EmbeddedData.ReadInt32(18508)) = _remoteVersion
            mesaj(EmbeddedData.ReadInt32(18512)) = StringTable.GetString(96400)
            mesaj(EmbeddedData.ReadInt32(18516)) = AccessFlags.GetFileName(SlotHolder141.GetPath(downloadUri))

            _downloadedFile = Cobalt.Concat(mesaj)

            ' There are three outcomes. On a matching IsLocked result, a message is shown and the
            ' function exits with False. On a matching FileExists result, the empty branch falls
            ' through to the download with no prompt. Otherwise the user is asked, and a matching
            ' answer updates the status, changes ExitButton and exits.
            If If(AccessFlags.IsLocked(_downloadedFile), 1, 0) = EmbeddedData.ReadInt32(18520) Then
                MessageBoxHelper.Show(NickelHolder.Concat(AccessFlags.GetDisplayName(_downloadedFile), StringTable.GetString(97611)), CType(EmbeddedData.ReadInt32(18524), MsgBoxStyle), SessionSettings.Value)
                Exit Function
            ElseIf If(AccessFlags.FileExists(_downloadedFile), 1, 0) = EmbeddedData.ReadInt32(18528) Then

            ElseIf CInt(MessageBoxHelper.Show(StringTable.GetString(97666), CType(EmbeddedData.ReadInt32(18532), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(18536) Then
                InstanceHolder332.SetText(StatusLabel, StringTable.GetString(97860))
                ProtectedHolder125.SetState(ExitButton, EmbeddedData.ReadInt32(18540) <> 0)
                Exit Function
            End If

            ' These controls change before the transfer starts, so the form shows the progress
            ' state while the download runs.
            ControlEnabler.SetEnabled(DownloadButton, EmbeddedData.ReadInt32(18544) <> 0)
            ControlEnabler.SetEnabled(OptionsPanel, EmbeddedData.ReadInt32(18548) <> 0)
            ProtectedHolder125.SetState(ProgressLabel, EmbeddedData.ReadInt32(18552) <> 0)
            InstanceHolder332.SetText(ProgressLabel, StringTable.GetString(97953))

            ProtectedHolder125.SetState(DownloadProgress, EmbeddedData.ReadInt32(18556) <> 0)
            ProtectedHolder149.StartDownload(_webClient, downloadUri, _downloadedFile)
        Catch ex As Exception
            ' The result is read before ClearError, and that value is returned in place of the
            ' normal one.
            InstanceHolder252.SetError(ex)
            MessageBoxHelper.Show(InstanceHolder403.GetMessage(ex), CType(EmbeddedData.ReadInt32(18560), MsgBoxStyle), StringTable.GetString(98093))
            Dim result As Boolean = EmbeddedData.ReadInt32(18564) <> 0
            SharedInstanceHolder121.ClearError()
            Return result
        End Try
        Return EmbeddedData.ReadInt32(18568) <> 0
    End Function

    ''' <summary>
    ''' Writes a message containing e and _appName into the downloaded file, then sets up the
    ''' database. The success and catch paths have no Return, so both give the default False.
    ''' </summary>
    Private Function ReportDownloadResult(ByVal e As String) As Boolean
        Try
            If AccessFlags.FileExists(_downloadedFile) Then
                Dim mesaj As String
                ' One layout assigns five pieces with e and _appName once. The other assigns seven
                ' pieces and puts _appName in twice.
                If LightHost.GetIndex(VersionSelector) = EmbeddedData.ReadInt32(18572) Then
                    Dim mesajListesi() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(18576))
                    mesajListesi(EmbeddedData.ReadInt32(18580)) = StringTable.GetString(98128)
                    mesajListesi(EmbeddedData.ReadInt32(18584)) = e
                    mesajListesi(EmbeddedData.ReadInt32(18588)) = StringTable.GetString(98163)
                    mesajListesi(EmbeddedData.ReadInt32(18592)) = _appName
                    mesajListesi(EmbeddedData.ReadInt32(18596)) = StringTable.GetString(98367)
                    mesaj = Cobalt.Concat(mesajListesi)

                Else


                    Dim mesajListesi() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(18600))
                    mesajListesi(EmbeddedData.ReadInt32(18604)) = StringTable.GetString(98380)
                    mesajListesi(EmbeddedData.ReadInt32(18608)) = e
                    mesajListesi(EmbeddedData.ReadInt32(18612)) = StringTable.GetString(98491)
                    mesajListesi(EmbeddedData.ReadInt32(18616)) = _appName
                    mesajListesi(EmbeddedData.ReadInt32(18620)) = StringTable.GetString(98887)
                    mesajListesi(EmbeddedData.ReadInt32(18624)) = _appName
                    mesajListesi(EmbeddedData.ReadInt32(18628)) = StringTable.GetString(98932)
                    mesaj = Cobalt.Concat(mesajListesi)

                End If
                ' Written before SetUpDatabase(e), so the setup runs only after the file holds this
                ' text.
                AccessFlags.WriteText(_downloadedFile, mesaj)
                SetUpDatabase(e)

            Else
                ' This is the method's only explicit Return. It is reached when _downloadedFile is
                ' missing, and in that case SetUpDatabase is not called.
                MessageBoxHelper.Show(StringTable.GetString(98997), CType(EmbeddedData.ReadInt32(18632), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(18636) <> 0
            End If

        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            Dim s = MessageBoxHelper.Show(NickelHolder.Concat(StringTable.GetString(99078), InstanceHolder403.GetMessage(ex)), CType(EmbeddedData.ReadInt32(18640), MsgBoxStyle), StringTable.GetString(99131))

            ' ResultLabel gets the text for a fixed key after the error message box, and this
            ' happens before the error state is cleared.
            InstanceHolder332.SetText(ResultLabel, InstanceHolder02.GetText(EmbeddedData.ReadInt32(18644)))
            SharedInstanceHolder121.ClearError()
        End Try
    End Function

End Class
