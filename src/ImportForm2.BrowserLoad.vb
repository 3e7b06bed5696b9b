' Runs the import form's embedded web session against the portal. On load it copies the stored
' portal credentials into fields, sets dock-panel visibility and closability from embedded values
' and access checks, and attaches a bridge object to the browser. It then either shows
' notifications or navigates to the home URL, depending on a settings-file flag. Each completed
' page afterwards gets script elements appended to its head. The page URL, the credentials and the
' shared Step field then decide whether to sign in, change Step, show ProductForm, toggle
' closability or raise result notifications.
Imports DevExpress.XtraBars.Docking

Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Read and rewritten by OnDocumentCompleted: on the login page it decides between signing in
    ''' and switching state, and on the home page its offset value selects the action.
    ''' </summary>
    Public [Step] As PageScraper.CellStatus

    ''' <summary>
    ''' Compared against the empty string in OnDocumentCompleted before being passed to
    ''' PortalHelper.SignIn.
    ''' </summary>
    Private _userName As String

    Private _password As String

    ''' <summary>
    ''' Only read in this file, as a number written to the note log alongside Step in cases 41, 82
    ''' and 83.
    ''' </summary>
    Public Result As DocumentFormatEnum.PageStep

    Private Sub OnFormLoad(ByVal e As Object, ByVal o As EventArgs)
        Try
            ' The portal account: MainForm2, the program's other client of the same portal, signs in
            ' with this pair on the login page.
            _userName = ExportContext.AuthCredentials.UserName
            _password = ExportContext.AuthCredentials.Password
            AppendNote(StringTable.GetString2(452527))
            ' Defaults for both dock panels. The checks below may call SetVisibility again on the
            ' same panel, and the last call wins, so their order matters.
            SharedHolder057.SetVisibility(YönetimDocumentManagerModu, CType(EmbeddedData.ReadInt32(125508), DockVisibility))
            SharedHolder057.SetVisibility(DökümantasyonDocumentManagerModu, CType(EmbeddedData.ReadInt32(125512), DockVisibility))
            If AccessFlags.FileExists(StringTable.GetString2(452602)) Then
                SharedHolder057.SetVisibility(YönetimDocumentManagerModu, CType(EmbeddedData.ReadInt32(125516), DockVisibility))
            End If
            ' An authorized user overrides both visibilities set above, whether or not the file
            ' check matched.
            If AccessFlags.IsAuthorized() Then
                SharedHolder057.SetVisibility(DökümantasyonDocumentManagerModu, CType(EmbeddedData.ReadInt32(125520), DockVisibility))
                SharedHolder057.SetVisibility(YönetimDocumentManagerModu, CType(EmbeddedData.ReadInt32(125524), DockVisibility))
                ProtectedHolder125.SetAllowClose(BranchPanel, EmbeddedData.ReadInt32(125528) <> 0)
            End If
            ' The bridge is handed both the form and the browser before any navigation below
            ' starts, so it exists by the time the first page can load.
            ProtectedHolder44.SetScriptingObject(MainBrowser, New ComBrowserBridge(Me, MainBrowser))
            ' The flag's Boolean is turned into 1 or 0 and compared with an embedded value. On a
            ' match the browser is not navigated here; otherwise it goes to HomeUrl.
            If If(PortalHelper.ReadFlag(StringTable.GetString2(452625), DocumentFormatEnum.SettingsFile, StringTable.GetString2(15073), StringTable.GetString2(452734)), 1, 0) = EmbeddedData.ReadInt32(125532) Then
                If CInt(Navigator.Owner) = EmbeddedData.ReadInt32(125536) Then
                    PageScraper.ShowBalloonTip(StringTable.GetString2(452751), StringTable.GetString2(452764), CType(EmbeddedData.ReadInt32(125540), ToolTipIcon), EmbeddedData.ReadInt32(125544), Nothing, ErrorNotificationHolder.ErrorNotification)
                    MessageBoxHelper.ShowMessage(StringTable.GetString2(453124), CType(EmbeddedData.ReadInt32(125548), MsgBoxStyle), SessionSettings.Value)
                    ' The session is ended between the message box and the tray notification, so
                    ' the tray call runs after EndSession returns.
                    DialogHost.EndSession()
                    PageScraper.ShowTrayNotification(EmbeddedData.ReadInt32(125552) <> 0, EmbeddedData.ReadInt32(125556) <> 0, StringTable.GetString2(195827), Me, "", "", EmbeddedData.ReadInt32(125560) <> 0)
                Else
                    PageScraper.ShowBalloonTip(StringTable.GetString2(452751), StringTable.GetString2(452764), CType(EmbeddedData.ReadInt32(125564), ToolTipIcon), EmbeddedData.ReadInt32(125568), Nothing, ErrorNotificationHolder.ErrorNotification)
                End If
            Else
                SingletonHolder49.Navigate(MainBrowser, DocumentFormatEnum.HomeUrl)
            End If
            ' Closability is set after navigation is requested. The unauthorized branch touches
            ' only MainBrowser and leaves StackPanelDocuments as it was.
            If AccessFlags.IsAuthorized() Then
                ProtectedHolder125.SetAllowClose(MainBrowser, EmbeddedData.ReadInt32(125572) <> 0)
                ProtectedHolder125.SetAllowClose(StackPanelDocuments, EmbeddedData.ReadInt32(125576) <> 0)
            Else
                ProtectedHolder125.SetAllowClose(MainBrowser, EmbeddedData.ReadInt32(125580) <> 0)
            End If
            ' Starts the worker only when its busy state, as 1 or 0, equals the embedded value.
            ' The argument is a slice of the normalized form text. For a text of length L, the
            ' slice length is the embedded cap if L exceeds the embedded threshold, and L
            ' otherwise.
            If If(QuartzHolder.IsBusy(NotifierContext.Worker), 1, 0) = EmbeddedData.ReadInt32(125584) Then ProtectedInstanceHolder063.RunWorkerAsync(NotifierContext.Worker, StringSlicer.Slice(SharedHolder151.Normalize(ProtectedInstanceHolder039.GetText(Me)), EmbeddedData.ReadInt32(125588), InstanceHolder70.Convert2(SharedHolder051.Map((ProtectedHolder97.GetLength(ProtectedInstanceHolder039.GetText(Me)) > EmbeddedData.ReadInt32(125592)), CObj(EmbeddedData.ReadInt32(125596)), CObj(ProtectedHolder97.GetLength(ProtectedInstanceHolder039.GetText(Me)))))))
        Catch ex As Exception
            ' The exception is logged with the sender and arguments and then rethrown, so the Load
            ' failure still reaches the caller.
            ExceptionReporter.LogClosingException(ex, Me, e, o)
            Throw
        End Try
    End Sub

    Private Sub OnDocumentCompleted(ByVal e As Object, ByVal o As WebBrowserDocumentCompletedEventArgs)
        ' These are declared before Try so the Catch block can pass them to the logger. Any
        ' element not yet created at the point of failure is still Nothing there.
        Dim headElement As HtmlElement = Nothing, resultScript As HtmlElement = Nothing, functionsScript As HtmlElement = Nothing, generalScript As HtmlElement = Nothing, flagElement As HtmlElement = Nothing
        Try
            ' Logs both the URL reported by the event and the browser's current URL. The two can
            ' differ, because DocumentCompleted also fires when a frame finishes.
            AppendNote(SharedHolder432.Concat(StringTable.GetString2(453187), SlotHolder141.AsString(SharedInstanceHolder060.GetUrl(o)), StringTable.GetString2(453294), SlotHolder141.AsString(TypeHolder104.GetBrowserUrl(MainBrowser))))
            ' All three script elements are created with the same tag string.
            resultScript = ToolbarHost.CreateElement(ProtectedHolder72.GetDocument(MainBrowser), StringTable.GetString2(453321))
            functionsScript = ToolbarHost.CreateElement(ProtectedHolder72.GetDocument(MainBrowser), StringTable.GetString2(453321))
            generalScript = ToolbarHost.CreateElement(ProtectedHolder72.GetDocument(MainBrowser), StringTable.GetString2(453321))
            ' A fresh token is fetched on every completed load and formatted into the AjaxSonucYDS
            ' template together with the Durujs resource.
            Nimbus.SetText(resultScript, TextFormatter.Format(AppResources.AjaxSonucYDS, SharedHolder24.GetToken(), AppResources.Durujs))
            Nimbus.SetText(functionsScript, AppResources.YDSFonksiyonlar)
            Nimbus.SetText(generalScript, AppResources.AjaxGenel)
            ' Takes the element at an embedded index from the tag-name collection. If the page
            ' lacks it, the AppendChild calls fail into the Catch block.
            headElement = Isthmus.ItemAt(InstanceHolder652.GetElementsByTagName(ProtectedHolder72.GetDocument(MainBrowser), StringTable.GetString2(453334)), EmbeddedData.ReadInt32(125600))
            SlotHolder125.AppendChild(headElement, resultScript)
            SlotHolder125.AppendChild(headElement, functionsScript)
            SlotHolder125.AppendChild(headElement, generalScript)
            ' Injection happens before any URL or credential check, so every completed page, login
            ' included, receives these elements. A page that completes more than once gets them
            ' appended again.
            flagElement = ToolbarHost.CreateElement(ProtectedHolder72.GetDocument(MainBrowser), StringTable.GetString2(453343))
            Nimbus.SetText(flagElement, StringTable.GetString2(453354))
            SlotHolder125.AppendChild(headElement, flagElement)

            ' The Then branch is empty. When either credential comparison matches, the handler
            ' stops after injection and does no sign-in or step handling.
            If SharedHolder048.CompareText(_userName, "", EmbeddedData.ReadInt32(125604) <> 0) = EmbeddedData.ReadInt32(125608) Or SharedHolder048.CompareText(_password, "", EmbeddedData.ReadInt32(125612) <> 0) = EmbeddedData.ReadInt32(125616) Then
            Else
                If SharedHolder048.CompareText(SlotHolder141.AsString(SharedInstanceHolder060.GetUrl(o)), DocumentFormatEnum.LoginUrl, EmbeddedData.ReadInt32(125620) <> 0) = EmbeddedData.ReadInt32(125624) Then
                    ' The Step test comes first, so in that state the login page starts the worker
                    ' instead of submitting the credentials again.
                    If CInt([Step]) = EmbeddedData.ReadInt32(125628) Then
                        Orchid.Start(NotifierContext.Worker, AppResources.Dur)
                        If CInt(Navigator.Owner) = EmbeddedData.ReadInt32(125632) Then
                            ' Changing Step here means the next completion of the login page no
                            ' longer takes this branch.
                            [Step] = CType(EmbeddedData.ReadInt32(125636), PageScraper.CellStatus)
                            ProtectedInstanceHolder037.ApplyState(ProductForm, EmbeddedData.ReadInt32(125640))
                            PhotoHolder127.ApplyFlag(ProductForm, EmbeddedData.ReadInt32(125644) <> 0)
                            PrinterQueues.Present(ProductForm)
                        End If
                    Else
                        PortalHelper.SignIn(MainBrowser, _userName, _password)
                    End If

                ElseIf SharedHolder048.CompareText(SlotHolder141.AsString(SharedInstanceHolder060.GetUrl(o)), DocumentFormatEnum.HomeUrl, EmbeddedData.ReadInt32(125648) <> 0) = EmbeddedData.ReadInt32(125652) Then
                    If If(QuartzHolder.IsBusy(NotifierContext.Worker), 1, 0) = EmbeddedData.ReadInt32(125656) Then Orchid.Start(NotifierContext.Worker, AppResources.Aktif)
                    ' The embedded offset is subtracted first. If Step equals the offset plus 41,
                    ' Case 41 runs. Values not listed fall through with no action.
                    Select Case CInt([Step]) - EmbeddedData.ReadInt32(125660)
                        Case 41
                            AppendNote(SharedHolder432.Concat(StringTable.GetString2(453443), InstanceHolder02.ToText(CInt([Step])), StringTable.GetString2(453520), InstanceHolder02.ToText(CInt(Result))))
                            FinishStep()
                        ' Every value in this group shows ProductForm the same way and then sets
                        ' MainBrowser's closability.
                        Case 51, 52, 61, 62, 63, 64, 65, 66, 67, 68, 70, 71, 72, 73, 74, 75, 80, 84
                            ProtectedInstanceHolder037.ApplyState(ProductForm, EmbeddedData.ReadInt32(125664))
                            PhotoHolder127.ApplyFlag(ProductForm, EmbeddedData.ReadInt32(125668) <> 0)
                            PrinterQueues.Present(ProductForm)
                            ProtectedHolder125.SetAllowClose(MainBrowser, EmbeddedData.ReadInt32(125672) <> 0)
                        ' Same as the group above, except that DocumentsPanel's closability is
                        ' changed instead of MainBrowser's.
                        Case 69
                            ProtectedInstanceHolder037.ApplyState(ProductForm, EmbeddedData.ReadInt32(125676))
                            PhotoHolder127.ApplyFlag(ProductForm, EmbeddedData.ReadInt32(125680) <> 0)
                            PrinterQueues.Present(ProductForm)
                            ProtectedHolder125.SetAllowClose(DocumentsPanel, EmbeddedData.ReadInt32(125684) <> 0)
                        Case 81
                            ProtectedInstanceHolder037.ApplyState(ProductForm, EmbeddedData.ReadInt32(125688))
                            PhotoHolder127.ApplyFlag(ProductForm, EmbeddedData.ReadInt32(125692) <> 0)
                            PrinterQueues.Present(ProductForm)
                            ProtectedHolder125.SetAllowClose(MainBrowser, EmbeddedData.ReadInt32(125696) <> 0)
                        ' Cases 82 and 83 log Step and Result first, then raise the started or
                        ' finished notification respectively.
                        Case 82
                            AppendNote(SharedHolder432.Concat(StringTable.GetString2(453443), InstanceHolder02.ToText(CInt([Step])), StringTable.GetString2(453520), InstanceHolder02.ToText(CInt(Result))))
                            ResultNotifier.NotifyStarted(Me)
                            ProtectedHolder125.SetAllowClose(MainBrowser, EmbeddedData.ReadInt32(125700) <> 0)
                        Case 83
                            AppendNote(SharedHolder432.Concat(StringTable.GetString2(453443), InstanceHolder02.ToText(CInt([Step])), StringTable.GetString2(453520), InstanceHolder02.ToText(CInt(Result))))
                            ResultNotifier.NotifyFinished(Me)
                            ProtectedHolder125.SetAllowClose(MainBrowser, EmbeddedData.ReadInt32(125704) <> 0)
                        ' Reached when Step equals the offset exactly.
                        Case 0
                            ProtectedInstanceHolder037.ApplyState(ProductForm, EmbeddedData.ReadInt32(125708))
                            PhotoHolder127.ApplyFlag(ProductForm, EmbeddedData.ReadInt32(125712) <> 0)
                            PrinterQueues.Present(ProductForm)
                            ProtectedHolder125.SetAllowClose(MainBrowser, EmbeddedData.ReadInt32(125716) <> 0)
                    End Select
                End If
            End If
        Catch ex As Exception
            ' All five elements are passed so the log shows how far the injection got, and the
            ' exception is rethrown afterwards.
            ExceptionReporter.LogException(ex, Me, e, o, headElement, resultScript, functionsScript, generalScript, flagElement)
            Throw
        End Try
    End Sub

End Class
