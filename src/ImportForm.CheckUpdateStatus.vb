' Runs the form's import step and reports its outcome on operationLabel. It may first ask the user
' for confirmation, and the answer can end the check early. It then restyles the label, builds a
' stamp from the current time and calls the import routine up to two times, each with a different
' connection kind. A call whose mapped result matches a stored integer adds text to the label and
' ends the check.
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"
    ''' <summary>
    ''' Its font and text are changed by CheckUpdateStatus, which appends a suffix after a matching
    ''' import result.
    ''' </summary>
    Friend WithEvents operationLabel As LabelControl
#End Region

    ''' <summary>
    ''' Any exception is shown in a message and the method returns False, which the caller
    ''' reports as a failed step.
    ''' </summary>
    Private Function CheckUpdateStatus() As Boolean
        Dim connectionText As String
        Dim secondConnectionText As String
        Dim stampText As String
        Try
            ' _sourceName must be set first, since both import calls parse their import mode from
            ' it.
            _sourceName = ExportContext.DatabaseName
            Dim now As Date
            Dim label As LabelControl
            ' The user is prompted only when this check returns True; if the button chosen equals
            ' the stored value, the method returns at once.
            If PhotoHolder046.Invoke() Then
                If CInt(MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(139948), CType(EmbeddedData.ReadInt32(29920), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(29924) Then
                    Return EmbeddedData.ReadInt32(29928) <> 0
                End If
            End If
            SlotHolder116.SetFont(operationLabel, FontFactory.Create(PrairieHolder.GetFont(operationLabel), CType(EmbeddedData.ReadInt32(29932), FontStyle)))
            now = ThistleHolder.GetNow()
            ' The stamp is the formatted current time with two substrings removed and a third
            ' replaced, and it is placed between two resource texts in the import's name argument.
            stampText = TypeHolder78.Replace(TypeHolder78.Replace(TypeHolder78.Replace(InstanceHolder019.Format(now), ResourceStrings2.GetString2(48356), ""), ResourceStrings2.GetString2(139981), ""), ResourceStrings2.GetString2(96991), ResourceStrings2.GetString2(139984))
            connectionText = DataAccess2.GetConnectionString(ExportContext.DatabaseName, CType(EmbeddedData.ReadInt32(29936), CommandKind.DbConnection))
            ' The Boolean result becomes 1 or 0 so it can be compared with a stored integer.
            If If(DataAccess2.RunImport(CType(InstanceHolder402.Parse(_sourceName), CommandKind.ImportMode), InstanceHolder02.Convert(EmbeddedData.ReadInt32(29940)), TextFormatter.Concat(ResourceStrings2.GetString2(139987), stampText, ResourceStrings2.GetString2(140004)), EmbeddedData.ReadInt32(29944) <> 0, EmbeddedData.ReadInt32(29948), ResourceStrings2.GetString2(140009), NickelHolder.Concat(ResourceStrings2.GetString2(140050), Atoll.Convert(ThistleHolder.GetNow()))), 1, 0) = EmbeddedData.ReadInt32(29952) Then
                label = operationLabel
                InstanceHolder332.SetText(label, NickelHolder.Concat(PhotoHolder085.GetText(label), ResourceStrings2.GetString2(140119)))
                Return EmbeddedData.ReadInt32(29956) <> 0
            End If
            ' This is reached only when the first result did not match, and it repeats the import
            ' with another connection kind and the same stamp.
            secondConnectionText = DataAccess2.GetConnectionString(ExportContext.DatabaseName, CType(EmbeddedData.ReadInt32(29960), CommandKind.DbConnection))
            If If(DataAccess2.RunImport(CType(InstanceHolder402.Parse(_sourceName), CommandKind.ImportMode), InstanceHolder02.Convert(EmbeddedData.ReadInt32(29964)), TextFormatter.Concat(ResourceStrings2.GetString2(139987), stampText, ResourceStrings2.GetString2(140004)), EmbeddedData.ReadInt32(29968) <> 0, EmbeddedData.ReadInt32(29972), ResourceStrings2.GetString2(140009), NickelHolder.Concat(ResourceStrings2.GetString2(140050), Atoll.Convert(ThistleHolder.GetNow()))), 1, 0) = EmbeddedData.ReadInt32(29976) Then
                label = operationLabel
                InstanceHolder332.SetText(label, NickelHolder.Concat(PhotoHolder085.GetText(label), ResourceStrings2.GetString2(140210)))
                Return EmbeddedData.ReadInt32(29980) <> 0
            End If
            ' Neither call matched, so the result comes from a stored value.
            Return EmbeddedData.ReadInt32(29984) <> 0
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
        Return False
    End Function
End Class
