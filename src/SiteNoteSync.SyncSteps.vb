' Runs a synchronisation pass against a mobile service for a site, and pulls server-side changes
' back in. SyncWithMobileService first checks the stored login in ExportContext.AuthCredentials
' and verifies the company, then sends queued deletions. It then calls the site-data steps in a
' fixed order and stops at the first step whose result matches its stored check value. On that
' stop it shows a message, clears the shared credentials through ClearStoredLogin and returns.
' PullServerChanges resolves a starting id, then runs its own chain of steps with that id in the
' same stop-at-first way.
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Partial Public NotInheritable Class SiteNoteSync

    ''' <summary>
    ''' santiyeId is passed to every step and then to PullServerChanges, so one call syncs one site
    ''' end to end; any exception ends the pass with False.
    ''' </summary>
    Public Shared Function SyncWithMobileService(ByVal frm As DevExpress.XtraEditors.XtraForm, Optional ByVal santiyeId As Integer = 0, Optional ByVal FormGörünümYetkiControl As Boolean = False) As Boolean
        Try
            ' VB's And evaluates both operands, so both the id comparison and the flag conversion
            ' run before the branch is chosen.
            If santiyeId = EmbeddedData.ReadInt32(146476) And If(FormGörünümYetkiControl, 1, 0) = EmbeddedData.ReadInt32(146480) Then
                ' The tray notice is shown as a side effect here, and its Boolean result decides
                ' whether the method returns early.
                If If(PageScraper.SendTrayNotice(EmbeddedData.ReadInt32(146484) <> 0, StringTable.GetString2(358909), EmbeddedData.ReadInt32(146488)), 1, 0) = EmbeddedData.ReadInt32(146492) Then
                    Return EmbeddedData.ReadInt32(146496) <> 0
                End If
            Else

            End If

            ' Or does not short-circuit, so both the user name and the password comparisons always
            ' run. If either matches its check value, the stored login is wiped before returning.
            If SharedHolder048.Compare(ExportContext.AuthCredentials.LoginCredentials.UserName, "", EmbeddedData.ReadInt32(146500) <> 0) = EmbeddedData.ReadInt32(146504) _
                Or SharedHolder048.Compare(ExportContext.AuthCredentials.LoginCredentials.Password, "", EmbeddedData.ReadInt32(146508) <> 0) = EmbeddedData.ReadInt32(146512) Then
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146516) <> 0
            End If

            ' A failed company verification also clears the credentials, so the next pass must
            ' collect them again.
            If If(VerifyCompany(ExportContext.AuthCredentials.LoginCredentials.UserName, ExportContext.AuthCredentials.LoginCredentials.Password), 1, 0) = EmbeddedData.ReadInt32(146520) Then
                ClearStoredLogin()
                Return False
            End If

            ' Queued deletions go out before any site data is saved. If they fail, the method
            ' returns False and the credentials are left as they are.
            Dim formGecerli As Boolean = SendQueuedDeletions()
            If Not formGecerli Then
                Return False
            End If

            ' With the flag set, the pass stops after the deletions and skips every site-data
            ' step.
            If FormGörünümYetkiControl Then
                PageScraper.SendTrayNotice(EmbeddedData.ReadInt32(146524) <> 0, StringTable.GetString2(358909), EmbeddedData.ReadInt32(146528))
                Return EmbeddedData.ReadInt32(146532) <> 0
            End If

            ' From here on, each step that matches its check value shows its own message from
            ' StringTable and clears the login. The steps that follow are then not run, so their
            ' order decides what has already been sent when a failure occurs.
            If If(SaveSiteData(frm, santiyeId), 1, 0) = EmbeddedData.ReadInt32(146536) Then
                MsgBox(StringTable.GetString2(502932), CType(EmbeddedData.ReadInt32(146540), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146544) <> 0
            End If

            If If(SyncProduction(frm, santiyeId), 1, 0) = EmbeddedData.ReadInt32(146548) Then
                MsgBox(StringTable.GetString2(503126), CType(EmbeddedData.ReadInt32(146552), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146556) <> 0
            End If

            If If(SaveManufacturingPhoto(frm, santiyeId), 1, 0) = EmbeddedData.ReadInt32(146560) Then
                MsgBox(StringTable.GetString2(503324), CType(EmbeddedData.ReadInt32(146564), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146568) <> 0
            End If

            If If(SyncSiteNotes(frm, santiyeId), 1, 0) = EmbeddedData.ReadInt32(146572) Then
                MsgBox(StringTable.GetString2(503522), CType(EmbeddedData.ReadInt32(146576), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146580) <> 0
            End If

            If If(SyncSiteNotes2(frm, santiyeId), 1, 0) = EmbeddedData.ReadInt32(146584) Then
                MsgBox(StringTable.GetString2(503720), CType(EmbeddedData.ReadInt32(146588), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146592) <> 0
            End If

            If If(SyncProgressPayments(frm, santiyeId), 1, 0) = EmbeddedData.ReadInt32(146596) Then
                MsgBox(StringTable.GetString2(503918), CType(EmbeddedData.ReadInt32(146600), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146604) <> 0
            End If

            If If(SyncSiteRecords(frm, santiyeId), 1, 0) = EmbeddedData.ReadInt32(146608) Then
                MsgBox(StringTable.GetString2(504116), CType(EmbeddedData.ReadInt32(146612), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146616) <> 0
            End If

            ' santiyeId is passed on as kayitId, so it decides whether the last synced id is looked
            ' up from the database.
            If If(PullServerChanges(santiyeId), 1, 0) = EmbeddedData.ReadInt32(146620) Then
                ' This step is not a SyncSiteNotes call, but its failure path works the same way
                ' as the site-data steps above.
                MsgBox(StringTable.GetString2(504314), CType(EmbeddedData.ReadInt32(146624), MsgBoxStyle), SessionSettings.Value)
                ClearStoredLogin()
                Return EmbeddedData.ReadInt32(146628) <> 0
            End If

            ' This is reached only when every step has passed its check.
            PageScraper.SendTrayNotice(EmbeddedData.ReadInt32(146632) <> 0, StringTable.GetString2(358909), EmbeddedData.ReadInt32(146636))
            Return EmbeddedData.ReadInt32(146640) <> 0
        Catch ex As Exception
            PageScraper.RunGuarded(StringTable.GetString2(504516), "", Nothing, ex)
        End Try
        ' The Try block returns on all of its paths, so this line is reached only after RunGuarded
        ' has handled an exception.
        Return False
    End Function

    ''' <summary>
    ''' Both SyncWithMobileService and callers of the shared credentials rely on this reset. Blank
    ''' strings are the values that the check at the start of the pass compares against.
    ''' </summary>
    Private Shared Sub ClearStoredLogin()
        PageScraper.SendTrayNotice(EmbeddedData.ReadInt32(146644) <> 0, StringTable.GetString2(358909), EmbeddedData.ReadInt32(146648))
        ExportContext.AuthCredentials.LoginCredentials.UserName = ""
        ExportContext.AuthCredentials.LoginCredentials.Password = ""
    End Sub

    ''' <summary>
    ''' sonId keeps its stored default unless a lookup is made. When kayitId is zero, as with the
    ''' default argument, the lookup is made only if zero exceeds the stored bound.
    ''' </summary>
    Public Shared Function PullServerChanges(Optional ByVal kayitId As Integer = 0) As Boolean
        Dim sonId As Long
        Dim dt As DataTable
        Try
            sonId = EmbeddedData.ReadInt32(146652)
            If kayitId > EmbeddedData.ReadInt32(146656) Then
                ' kayitId is appended to the query text with CStr, so the query is specific to
                ' that record id.
                dt = AppStartup.QueryTable(StringTable.GetString2(504559) & CStr(kayitId), CType(EmbeddedData.ReadInt32(146660), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(146664))
                ' sonId is read only when the row count equals the stored value, and only from the
                ' row at the stored index.
                If dt.Rows.Count = EmbeddedData.ReadInt32(146668) Then
                    ' If the column holds DBNull, the conversion is skipped and sonId keeps its
                    ' default.
                    If If(dt.Rows(EmbeddedData.ReadInt32(146672))(StringTable.GetString2(89925)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(146676) Then sonId = CLng(dt.Rows(EmbeddedData.ReadInt32(146680))(StringTable.GetString2(89925)))
                End If
            Else

            End If

            ' Removed records are deleted before the id-based steps run. A failure here shows its
            ' message and returns without clearing the login.
            If If(DeleteRemovedRecords(), 1, 0) = EmbeddedData.ReadInt32(146684) Then
                MsgBox(StringTable.GetString2(504668), CType(EmbeddedData.ReadInt32(146688), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146692) <> 0
            End If

            ' The same sonId is passed to each of the following steps, so they all start from one
            ' common point.
            If If(SyncUnfinishedManufacturing(sonId), 1, 0) = EmbeddedData.ReadInt32(146696) Then
                MsgBox(StringTable.GetString2(504709), CType(EmbeddedData.ReadInt32(146700), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146704) <> 0
            End If

            If If(SyncUnsentPhotos(sonId), 1, 0) = EmbeddedData.ReadInt32(146708) Then
                MsgBox(StringTable.GetString2(504750), CType(EmbeddedData.ReadInt32(146712), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146716) <> 0
            End If

            If If(SyncSiteNotes(sonId), 1, 0) = EmbeddedData.ReadInt32(146720) Then
                MsgBox(StringTable.GetString2(504791), CType(EmbeddedData.ReadInt32(146724), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146728) <> 0
            End If

            Return EmbeddedData.ReadInt32(146732) <> 0
        Catch ex As Exception
            PageScraper.RunGuarded(StringTable.GetString2(504832), "", Nothing, ex)
        End Try
        ' As in SyncWithMobileService, this is reached only after an exception has been handled.
        Return False
    End Function
End Class
