' Places a file in a folder tree under the configured export folder, with one subfolder per
' accepted kind and optionally one per index, and reports the folder that an index and kind map
' to. Both methods start with the same steps. They map the kind to a subfolder name, check that
' ExportContext.AuthCredentials.FolderPath is set and exists, and make sure a fixed subdirectory
' under it exists. They then join the folder path, the index and the subfolder name into a target
' folder. ReplaceFileInteractive goes on to create that folder and copy the file into it, asking
' the user before it replaces a file of the same name. BuildFileStatus only returns the folder
' path.
Imports System.IO

Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' Returns the name the file gets in the target folder. It returns an empty string when the
    ''' kind is not accepted or the export folder is blank or missing. If creating the folder or
    ''' copying fails, it shows a message and returns Nothing.
    ''' </summary>
    Public Shared Function ReplaceFileInteractive(ByVal filePath As String, Optional ByVal index As Integer = 0, Optional ByVal kind As ChoiceKind = CType(0, ChoiceKind)) As String
        Dim subFolder As String = Nothing
        Dim fileName As String = Nothing
        Dim targetFolder As String = Nothing
        Dim result As String = Nothing
        Dim overwrite As Boolean = False
        Dim parts As String()

        ' The stored name is the source file name with one resource string replaced by empty text,
        ' so the copy can be named differently from filePath.
        fileName = TypeHolder78.ReplaceText(CommandKind.GetFileName(filePath), ResourceStrings2.GetString2(35428), "")
        ' The kind is shifted by a stored offset, so two consecutive kind values are accepted, one
        ' for each subfolder name. Any other kind shows a message and returns an empty string
        ' before the filesystem is touched.
        Select Case CInt(kind) - EmbeddedData.ReadInt32(214484)
            Case 0
                subFolder = ResourceStrings2.GetString2(131812)
            Case 1
                subFolder = ResourceStrings2.GetString2(132018)
            Case Else
                Dim kindAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(828763), CType(EmbeddedData.ReadInt32(214488), MsgBoxStyle), SessionSettings.Value)
                result = ""
                GoTo Finish
        End Select
        Try
            ' The configured folder path is compared with empty text. On a match with the stored
            ' value, the method stops here with an empty result, because every path built below
            ' starts with this folder.
            If SharedHolder048.CompareText(ExportContext.AuthCredentials.FolderPath, "", EmbeddedData.ReadInt32(214492) <> 0) = EmbeddedData.ReadInt32(214496) Then
                Dim emptyAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(828844), CType(EmbeddedData.ReadInt32(214500), MsgBoxStyle), SessionSettings.Value)
                result = ""
                GoTo Finish
            End If
            ' The existence test becomes 1 or 0 and is compared with a stored value. On a match,
            ' the user sees the folder path in a message and the method returns an empty string;
            ' the export folder itself is not created.
            If If(CommandKind.DirectoryExists(ExportContext.AuthCredentials.FolderPath), 1, 0) = EmbeddedData.ReadInt32(214504) Then
                Dim missingAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(828996)), CType(EmbeddedData.ReadInt32(214508), MsgBoxStyle), SessionSettings.Value)
                result = ""
                GoTo Finish
            End If
            ' This fixed subdirectory does not depend on kind or index, so it can be created even
            ' if the copy later fails.
            If If(CommandKind.DirectoryExists(NickelHolder.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(141100))), 1, 0) = EmbeddedData.ReadInt32(214512) Then DirectoryHelper.CreateDirectory(NickelHolder.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(141100)))
            ' Above a stored threshold, the target is the folder path, a resource string, the
            ' index as text, a separator string and the subfolder name, in that order. Otherwise
            ' the index is left out.
            If index > EmbeddedData.ReadInt32(214516) Then
                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(214520))
                parts(EmbeddedData.ReadInt32(214524)) = ExportContext.AuthCredentials.FolderPath
                parts(EmbeddedData.ReadInt32(214528)) = ResourceStrings2.GetString2(366412)
                parts(EmbeddedData.ReadInt32(214532)) = InstanceHolder02.ToText(index)
                parts(EmbeddedData.ReadInt32(214536)) = ResourceStrings2.GetString2(96400)
                parts(EmbeddedData.ReadInt32(214540)) = subFolder
                targetFolder = Cobalt.ConcatAll(parts)
            Else
                targetFolder = TextFormatter.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(366412), subFolder)
            End If
            ' If the source path already equals the computed destination, the file name is
            ' returned without creating folders or copying. This keeps a file from being copied
            ' onto itself.
            If SharedHolder048.CompareText(filePath, TextFormatter.Concat(targetFolder, ResourceStrings2.GetString2(96400), fileName), EmbeddedData.ReadInt32(214544) <> 0) = EmbeddedData.ReadInt32(214548) Then
                result = fileName
                GoTo Finish
            End If
            Try
                ' Folder creation has its own handler so that the message names the target folder.
                ' The method then returns Nothing rather than an empty string, because result is
                ' still unset.
                If If(CommandKind.DirectoryExists(targetFolder), 1, 0) = EmbeddedData.ReadInt32(214552) Then
                    Dim created As DirectoryInfo = DirectoryHelper.CreateDirectory(targetFolder)
                End If
            Catch exFolder As Exception
                MessageBoxHelper.ShowMessage(NickelHolder.Concat(targetFolder, ResourceStrings2.GetString2(803012)), CType(EmbeddedData.ReadInt32(214556), MsgBoxStyle), SessionSettings.Value)
                GoTo Finish
            End Try
            ' overwrite starts from a stored value. It changes only when a file of that name
            ' already exists and the user's answer matches a stored result code.
            overwrite = EmbeddedData.ReadInt32(214560) <> 0
            If CommandKind.FileExists(TextFormatter.Concat(targetFolder, ResourceStrings2.GetString2(96400), fileName)) Then
                If CInt(MessageBoxHelper.ShowMessage(SharedHolder432.Concat(targetFolder, ResourceStrings2.GetString2(96400), fileName, ResourceStrings2.GetString2(829061)), CType(EmbeddedData.ReadInt32(214564), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(214568) Then overwrite = EmbeddedData.ReadInt32(214572) <> 0
            End If
            ' result is set only after the copy returns, so an exception thrown by the copy leaves
            ' result Nothing.
            SharedHolder1024.CopyFile(filePath, TextFormatter.Concat(targetFolder, ResourceStrings2.GetString2(96400), fileName), overwrite)
            result = fileName
        Catch ex As Exception
            ' result is still Nothing here. targetFolder is also Nothing if the failure happened
            ' before the path was built.
            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(214576))
            parts(EmbeddedData.ReadInt32(214580)) = filePath
            parts(EmbeddedData.ReadInt32(214584)) = ResourceStrings2.GetString2(829162)
            parts(EmbeddedData.ReadInt32(214588)) = targetFolder
            parts(EmbeddedData.ReadInt32(214592)) = ResourceStrings2.GetString2(829179)
            parts(EmbeddedData.ReadInt32(214596)) = InstanceHolder403.GetMessage(ex)
            Dim errorAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(Cobalt.ConcatAll(parts), CType(EmbeddedData.ReadInt32(214600), MsgBoxStyle), SessionSettings.Value)
        End Try
Finish:
        Return result
    End Function

    ''' <summary>
    ''' Computes the target folder by the same steps as ReplaceFileInteractive, but reads its offset
    ''' and threshold from separate stored values. It returns an empty string for an unaccepted kind
    ''' or a blank or missing export folder.
    ''' </summary>
    Public Shared Function BuildFileStatus(Optional ByVal index As Integer = 0, Optional ByVal kind As ChoiceKind = CType(0, ChoiceKind)) As String
        Dim result As String = Nothing
        Dim targetFolder As String = Nothing
        Dim subFolder As String = Nothing

        Select Case CInt(kind) - EmbeddedData.ReadInt32(214604)
            Case 0
                subFolder = ResourceStrings2.GetString2(131812)
            Case 1
                subFolder = ResourceStrings2.GetString2(132018)
            Case Else
                Dim kindAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(828763), CType(EmbeddedData.ReadInt32(214608), MsgBoxStyle), SessionSettings.Value)
                result = ""
                GoTo Finish
        End Select
        Try
            Dim parts As String()
            If SharedHolder048.CompareText(ExportContext.AuthCredentials.FolderPath, "", EmbeddedData.ReadInt32(214612) <> 0) = EmbeddedData.ReadInt32(214616) Then
                Dim emptyAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(828844), CType(EmbeddedData.ReadInt32(214620), MsgBoxStyle), SessionSettings.Value)
                result = ""
                GoTo Finish
            End If
            If If(CommandKind.DirectoryExists(ExportContext.AuthCredentials.FolderPath), 1, 0) = EmbeddedData.ReadInt32(214624) Then
                Dim missingAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(828996)), CType(EmbeddedData.ReadInt32(214628), MsgBoxStyle), SessionSettings.Value)
                result = ""
                GoTo Finish
            End If
            ' Even though this method only reports a path, it still creates the fixed subdirectory
            ' as a side effect.
            If If(CommandKind.DirectoryExists(NickelHolder.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(141100))), 1, 0) = EmbeddedData.ReadInt32(214632) Then DirectoryHelper.CreateDirectory(NickelHolder.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(141100)))
            If index > EmbeddedData.ReadInt32(214636) Then
                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(214640))
                parts(EmbeddedData.ReadInt32(214644)) = ExportContext.AuthCredentials.FolderPath
                parts(EmbeddedData.ReadInt32(214648)) = ResourceStrings2.GetString2(366412)
                parts(EmbeddedData.ReadInt32(214652)) = InstanceHolder02.ToText(index)
                parts(EmbeddedData.ReadInt32(214656)) = ResourceStrings2.GetString2(96400)
                parts(EmbeddedData.ReadInt32(214660)) = subFolder
                targetFolder = Cobalt.ConcatAll(parts)
            Else
                targetFolder = TextFormatter.Concat(ExportContext.AuthCredentials.FolderPath, ResourceStrings2.GetString2(366412), subFolder)
            End If
            ' Exceptions from the checks or the path building are swallowed without a message. A
            ' failure therefore returns Nothing, which differs from the empty string returned by
            ' the earlier checks.
            result = targetFolder
        Catch ex As Exception
        End Try
Finish:
        Return result
    End Function
End Class
