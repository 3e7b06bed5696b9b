' Handles the form's browser, grid and menu events. After each completed page load, two script
' elements built from application resources are appended to the document head. Stored credentials
' then drive an automatic sign-in when the login page loads. Session.LoggedIn and CurrentMode
' carry state from that sign-in to a later load of the list page, which repopulates the editor.
' Grid handlers focus the right-clicked row and delete the focused record through a database
' command chosen by its identifier prefix, while a blocking countdown takes its length from the
' day and hour.
Partial Public NotInheritable Class MainForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnDocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs)
        Try

            Dim scriptElement As HtmlElement = WebBrowser1.Document.CreateElement(ResourceStrings2.GetString2(453321))
            Dim generalElement As HtmlElement = WebBrowser1.Document.CreateElement(ResourceStrings2.GetString2(453321))

            scriptElement.InnerHtml = AppResources.AjaxSonucFoto & Environment.NewLine & AppResources.Durujs & Environment.NewLine & AppResources.AjaxSonucFoto2

            generalElement.InnerHtml = AppResources.AjaxGenel

            ' Picks one element from the collection for a tag name, using an index read from
            ' embedded data; if that index is out of range, the exception goes to the catch before
            ' anything is appended.
            Dim headElement As HtmlElement = WebBrowser1.Document.GetElementsByTagName(ResourceStrings2.GetString2(453334))(EmbeddedData.ReadInt32(134676))

            headElement.AppendChild(scriptElement)

            headElement.AppendChild(generalElement)

            ' Or does not short-circuit, so both fields are read; an empty user name or password
            ' stops here, after the scripts are already injected.
            If ExportContext.AuthCredentials.UserName = "" Or ExportContext.AuthCredentials.Password = "" Then Exit Sub

            If Session.LoggedIn = CBool(EmbeddedData.ReadInt32(134696)) Then Exit Sub

            If e.Url.PathAndQuery = ExportContext.LoginPageUrl Then

                ' The flag and mode are set before SignIn runs, so the next completed load of the
                ' list page sees the new mode.
                Session.LoggedIn = CBool(EmbeddedData.ReadInt32(134708))
                CurrentMode = CType(EmbeddedData.ReadInt32(134712), ExportContext.Mode)

                WebLogin.SignIn(WebBrowser1, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password)

                Exit Sub

            End If

            If e.Url.PathAndQuery = ExportContext.ListPageUrl Then

                CurrentRecord.PageLoaded = CBool(EmbeddedData.ReadInt32(134724))

                ' Only the stored mode value repopulates the editor; other modes fall through and
                ' do nothing more.
                If CInt(CurrentMode) = EmbeddedData.ReadInt32(134728) Then

                    AppendLogEntry(ResourceStrings2.GetString2(476088))

                    Console.WriteLine(Date.Now & ResourceStrings2.GetString2(476117))

                    PopulateEditor()

                    Exit Sub
                End If

            End If

        Catch ex As Exception
            ' Any failure, such as a null Document or a missing head element, is only written to
            ' the console with a timestamp and is never rethrown.
            Console.WriteLine(Date.Now & " " & ex.ToString())
        End Try
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs)

        ' Runs without the empty-credential check that OnDocumentCompleted applies.
        WebLogin.SignIn(WebBrowser1, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password)

    End Sub

    Private Sub OnHtmlScriptError(sender As Object, e As HtmlElementErrorEventArgs)

        ' A handled error suppresses the browser's own error dialog; the line number and
        ' description still go to the console.
        e.Handled = CBool(EmbeddedData.ReadInt32(134732))

        Dim lineNumber As Integer = e.LineNumber

        Console.WriteLine(lineNumber.ToString() & ResourceStrings2.GetString2(20604) & e.Description)

    End Sub

    Private Sub OnShowInfo(sender As Object, e As EventArgs)

        MessageBox.Show(ResourceStrings2.GetString2(470995))

    End Sub

    Private Sub OnNavigated(sender As Object, e As WebBrowserNavigatedEventArgs)

        If WebBrowser1.Document IsNot Nothing Then

            ' Removing before adding keeps one subscription if the same window object comes back
            ' on a later navigation, so errors are not logged twice; removing a handler that is
            ' not attached does nothing.
            RemoveHandler WebBrowser1.Document.Window.Error, AddressOf OnHtmlScriptError
            AddHandler WebBrowser1.Document.Window.Error, AddressOf OnHtmlScriptError

        End If

    End Sub

    Private Sub OnButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        PopulateEditor()

    End Sub

    Private Sub OnGridPopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)

        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView

        view = GridViewCastHelper.Cast(sender)

        hitInfo = view.CalcHitInfo(e.Point)

        ' Only a right-click on a data row focuses that row and opens the menu, so the delete
        ' action works on the row that was clicked.
        If hitInfo.InRow Then

            view.FocusedRowHandle = hitInfo.RowHandle

            GridContextMenu.Show(view.GridControl, e.Point)

        End If

    End Sub

    Private Sub RunScheduledCycle()

        Dim waitSeconds As Integer
        Dim startTime As Date
        Dim counter As Integer

        Try
            startTime = Date.Now
            waitSeconds = EmbeddedData.ReadInt32(134736)

            ' Weekends get their own wait length whatever the hour; on weekdays, an hour above one
            ' stored bound or below another selects a different length.
            Select Case Date.Now.DayOfWeek
                Case DayOfWeek.Sunday, DayOfWeek.Saturday
                    waitSeconds = EmbeddedData.ReadInt32(134740)
                Case Else
                    If startTime.Hour > EmbeddedData.ReadInt32(134744) Or startTime.Hour < EmbeddedData.ReadInt32(134748) Then
                        waitSeconds = EmbeddedData.ReadInt32(134752)
                    Else
                        waitSeconds = EmbeddedData.ReadInt32(134756)
                    End If
            End Select

            CountdownLabel.Show()

            ' The start, end and step of the loop all come from embedded data; the thread sleeps
            ' between label updates, and any exception is swallowed, which can leave the label
            ' visible.
            For counter = waitSeconds To EmbeddedData.ReadInt32(134768) Step EmbeddedData.ReadInt32(134764)

                CountdownLabel.Text = ResourceStrings2.GetString2(476156) & counter & ResourceStrings2.GetString2(476183)

                Threading.Thread.Sleep(EmbeddedData.ReadInt32(134760))

            Next

            CountdownLabel.Hide()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub OnDeleteRequested(sender As Object, e As EventArgs)

        Dim recordId As Integer
        Dim affected As Integer
        Dim prefix As String

        ' A confirmation result equal to the stored value does nothing; any other answer goes on
        ' to delete.
        If CInt(MsgBox(ResourceStrings2.GetString2(476190), CType(EmbeddedData.ReadInt32(134772), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(134776) Then

        Else

            Try

                ' The identifier is a fixed-length prefix followed by digits. With a two-character
                ' prefix, "XY42" gives prefix "XY" and, after Replace, id 42; a null cell or
                ' non-numeric remainder throws into the catch.
                prefix = GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(85702)).ToString().Substring(EmbeddedData.ReadInt32(134780), EmbeddedData.ReadInt32(134784))

                recordId = CInt(GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(85702)).ToString().Replace(prefix, ""))

                ' An unknown prefix matches no case, so affected stays 0 and the check below
                ' decides the outcome.
                Select Case prefix
                    Case ResourceStrings2.GetString2(392848)
                        affected = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(476295) & recordId & ResourceStrings2.GetString2(35428), CType(EmbeddedData.ReadInt32(134796), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(134800), "", Nothing, "", DefaultOptions.Value)
                    Case ResourceStrings2.GetString2(392851)
                        affected = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(476410) & recordId & ResourceStrings2.GetString2(35428), CType(EmbeddedData.ReadInt32(134812), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(134816), "", Nothing, "", DefaultOptions.Value)
                End Select

                ' The grid row is removed only when the command reports enough affected rows;
                ' otherwise a message is shown and the grid is left as it was.
                If affected < EmbeddedData.ReadInt32(134820) Then
                    MsgBox(ResourceStrings2.GetString2(476527), CType(EmbeddedData.ReadInt32(134824), MsgBoxStyle), SessionSettings.Value)
                Else
                    GridView1.DeleteRow(GridView1.FocusedRowHandle)
                End If

            Catch ex As Exception

                MsgBox(ResourceStrings2.GetString2(476552), CType(EmbeddedData.ReadInt32(134828), MsgBoxStyle), SessionSettings.Value)

            End Try

        End If

    End Sub

    Private Sub OnFormShown(sender As Object, e As EventArgs)

        RefreshGridData()

    End Sub

    Private Sub OnShutdownRequested(sender As Object, e As EventArgs)

        ApplyDockingState()

    End Sub

End Class
