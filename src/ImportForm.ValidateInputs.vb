Option Strict On
Option Explicit On

Imports System.IO.Compression
Imports System.ServiceModel
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule

Partial Public NotInheritable Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function ValidateInputs() As Boolean
        Dim result As Integer
        Dim parameters As String()
        Try
            parameters = {ResourceStrings2.GetString2(179985),
                          ResourceStrings2.GetString2(181527),
                          ResourceStrings2.GetString2(182527),
                          ResourceStrings2.GetString2(182671),
                          ResourceStrings2.GetString2(182819),
                          ResourceStrings2.GetString2(182963),
                          ResourceStrings2.GetString2(183107),
                          ResourceStrings2.GetString2(183263),
                          ResourceStrings2.GetString2(183415),
                          ResourceStrings2.GetString2(183555)}

            result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(31296), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(31300), "", Nothing, ResourceStrings2.GetString2(183711), parameters)
            If result = EmbeddedData.ReadInt32(31304) Then
                Return EmbeddedData.ReadInt32(31308) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    Private Function ImportRecords3() As Boolean
        Dim dtData As DataTable
        Dim result As Integer
        Dim folderPath As String
        Dim filePath As String
        Dim i As Integer
        Dim codePart As String
        Dim recordId As Integer
        Dim datePart As String
        Dim suffixText As String
        Dim extraText As String
        Dim titleText As String
        Dim newId As Integer
        Try
            dtData = AppStartup.QueryTable(ResourceStrings2.GetString2(183744), CType(EmbeddedData.ReadInt32(31316), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(31320))
            If dtData.Rows.Count = EmbeddedData.ReadInt32(31324) Then
                folderPath = CStr(dtData.Rows(0)(ResourceStrings2.GetString2(183871)))
                If CommandKind.FolderExists(folderPath) = (EmbeddedData.ReadInt32(31332) <> 0) Then
                    MsgBox(ResourceStrings2.GetString2(183882), CType(EmbeddedData.ReadInt32(31336), MsgBoxStyle), SessionSettings.Value)
                    Return EmbeddedData.ReadInt32(31340) <> 0
                End If
            Else
                MsgBox(ResourceStrings2.GetString2(183882), CType(EmbeddedData.ReadInt32(31344), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(31348) <> 0
            End If

            dtData = AppStartup.QueryTable(ResourceStrings2.GetString2(183915), CType(EmbeddedData.ReadInt32(31352), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(31356))
            loadProgressBar.Properties.Maximum = dtData.Rows.Count

            For i = 0 To dtData.Rows.Count - 1
                loadProgressBar.EditValue = i + 1
                loadProgressBar.Visible = True

                filePath = CStr(ExportContext.BuildImagePath(CStr(dtData.Rows(i)(ResourceStrings2.GetString2(44087))), CStr(dtData.Rows(i)(ResourceStrings2.GetString2(85717))), EmbeddedData.ReadInt32(31376) <> 0, folderPath))
                If CommandKind.FileExists(filePath) = (EmbeddedData.ReadInt32(31380) <> 0) Then
                    filePath = CStr(ExportContext.BuildImagePath(CStr(dtData.Rows(i)(ResourceStrings2.GetString2(44087))), CStr(dtData.Rows(i)(ResourceStrings2.GetString2(85717))), EmbeddedData.ReadInt32(31384) <> 0, folderPath))
                    If CommandKind.FileExists(filePath) = (EmbeddedData.ReadInt32(31388) <> 0) Then
                    Else
                        filePath = ImageProcessor.ConvertImage(filePath, "", "", "", "", "", "", "", ResourceStrings2.GetString2(93894), CType(EmbeddedData.ReadInt32(31392), ImageProcessor.ImageFormatKind), EmbeddedData.ReadInt32(31396) <> 0, "", EmbeddedData.ReadInt32(31400) <> 0)
                    End If
                End If

                Me.Text = ResourceStrings2.GetString2(184665) & filePath

                If CommandKind.FileExists(filePath) Then
                    codePart = Mid(CommandKind.ReplaceText(CStr(dtData.Rows(i)(ResourceStrings2.GetString2(85717))), ResourceStrings2.GetString2(35428), "").Trim(), EmbeddedData.ReadInt32(31404), EmbeddedData.ReadInt32(31408))
                    datePart = Mid(CommandKind.FormatCode(CStr(dtData.Rows(i)(ResourceStrings2.GetString2(85717)))), EmbeddedData.ReadInt32(31412), EmbeddedData.ReadInt32(31416))
                    recordId = CInt(dtData.Rows(i)(ResourceStrings2.GetString2(184710)))
                    titleText = CStr(dtData.Rows(i)(ResourceStrings2.GetString2(184727)))
                    extraText = CStr(dtData.Rows(i)(ResourceStrings2.GetString2(184748)))
                    suffixText = ResourceStrings2.GetString2(35431)

                    result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(184765) & CStr(recordId) & ResourceStrings2.GetString2(42852) & codePart & ResourceStrings2.GetString2(184965) & datePart & ResourceStrings2.GetString2(184986) & suffixText & ResourceStrings2.GetString2(42852) & extraText & ResourceStrings2.GetString2(18070),
                                                       ExportContext.AuthCredentials.Connection,
                                                       "",
                                                       EmbeddedData.ReadInt32(31468),
                                                       ResourceStrings2.GetString2(184999),
                                                       CommandKind.ReadImageBytes(filePath, EmbeddedData.ReadInt32(31472) <> 0, ResourceStrings2.GetString2(63057)),
                                                       "",
                                                       DefaultOptions.Value)
                    If result > EmbeddedData.ReadInt32(31476) Then
                        newId = result
                        If dtData.Rows(i)(ResourceStrings2.GetString2(85726)) Is DBNull.Value Then
                            result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(185012) & CStr(newId) & ResourceStrings2.GetString2(185115) & CStr(recordId), CType(EmbeddedData.ReadInt32(31480), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(31484), "", Nothing, "", DefaultOptions.Value)
                            If result < EmbeddedData.ReadInt32(31488) Then
                                MsgBox(ResourceStrings2.GetString2(185136), CType(EmbeddedData.ReadInt32(31492), MsgBoxStyle), SessionSettings.Value)
                                Return EmbeddedData.ReadInt32(31496) <> 0
                            End If
                        End If
                    Else
                        MsgBox(ResourceStrings2.GetString2(185173), CType(EmbeddedData.ReadInt32(31500), MsgBoxStyle), SessionSettings.Value)
                        Return EmbeddedData.ReadInt32(31504) <> 0
                    End If
                End If
            Next

            Return EmbeddedData.ReadInt32(31512) <> 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        Finally
            loadProgressBar.Visible = EmbeddedData.ReadInt32(31516) <> 0
        End Try
    End Function

End Class
