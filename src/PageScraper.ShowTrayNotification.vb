' Writes a note to the given form, or to Sable when there is none, and may run a database command
' when q matches a resource string. It may then send s, t and the current firm name as a direct
' message or a broadcast, and may end the dialog session. Errors in these steps are recorded,
' noted on the form and followed by a reset without rethrowing. Anything escaping that handling is
' reported with every argument and rethrown.
Partial Public NotInheritable Class PageScraper
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Public Shared Sub ShowTrayNotification(endSession As Boolean,
                                           sendMessage As Boolean,
                                           Optional q As String = "Tray",
                                           Optional form As ImportForm2 = Nothing,
                                           Optional s As String = "",
                                           Optional t As String = "",
                                           Optional direct As Boolean = False)
        ' Holds the ExecuteCommand result for the error report; it stays 0 when the command is
        ' skipped.
        Dim affected As Integer
        Dim lastError As Exception = Nothing
        Try
            Dim args As String()
            Try
                If QuartzHolder.IsEmpty(form) Then Sable.Write(ResourceStrings2.GetString2(808431)) Else form.AppendNote(ResourceStrings2.GetString2(808431))
                ' The command runs only when the comparison result equals a stored value, and its
                ' text wraps the current auth credentials between two resource strings.
                If SharedHolder048.Compare(q, ResourceStrings2.GetString2(195827), EmbeddedData.ReadInt32(211464) <> 0) = EmbeddedData.ReadInt32(211468) Then affected = AppStartup.ExecuteCommand(TextFormatter.Concat(ResourceStrings2.GetString2(808502), ExportContext.AuthCredentials.Current, ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(211472), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(211476), "", Nothing, "", DefaultOptions.NoParameters)
                If sendMessage Then
                    ' Both branches send s, t and the current firm name; direct picks a direct message
                    ' over a broadcast.
                    If direct Then
                        ' The recipient is the InstanceHolder0432 value with a resource suffix
                        ' appended.
                        Dim sTo As String = NickelHolder.Concat(InstanceHolder0432.GetValue, ResourceStrings2.GetString2(808662))
                        ' The slots hold s, a separator, t, the same separator and then the firm
                        ' name, joined by Cobalt.Join.
                        args = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(211480))
                        args(EmbeddedData.ReadInt32(211484)) = s
                        args(EmbeddedData.ReadInt32(211488)) = ResourceStrings2.GetString2(96991)
                        args(EmbeddedData.ReadInt32(211492)) = t
                        args(EmbeddedData.ReadInt32(211496)) = ResourceStrings2.GetString2(96991)
                        args(EmbeddedData.ReadInt32(211500)) = MainForm._currentFirmName
                        CommandKind.SendMessage(sTo, Cobalt.Join(args))
                    Else
                        ' The broadcast puts the InstanceHolder0432 value and a resource string
                        ' ahead of the same s, t and firm-name sequence.
                        args = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(211504))
                        args(EmbeddedData.ReadInt32(211508)) = InstanceHolder0432.GetValue
                        args(EmbeddedData.ReadInt32(211512)) = ResourceStrings2.GetString2(499495)
                        args(EmbeddedData.ReadInt32(211516)) = s
                        args(EmbeddedData.ReadInt32(211520)) = ResourceStrings2.GetString2(96991)
                        args(EmbeddedData.ReadInt32(211524)) = t
                        args(EmbeddedData.ReadInt32(211528)) = ResourceStrings2.GetString2(96991)
                        args(EmbeddedData.ReadInt32(211532)) = MainForm._currentFirmName
                        CommandKind.Broadcast(Cobalt.Join(args), InstanceHolder02.FromCode(EmbeddedData.ReadInt32(211536)))
                    End If
                End If
                ' This is reached only if the earlier steps succeed, so a failure skips ending the
                ' session.
                If endSession Then DialogHost.EndSession()
            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                lastError = ex
                ' The note is added only when the emptiness flag equals a stored value.
                If If(QuartzHolder.IsEmpty(form), 1, 0) = EmbeddedData.ReadInt32(211540) Then form.AppendNote(NickelHolder.Concat(ResourceStrings2.GetString2(807144), InstanceHolder403.Describe(lastError)))
                ' Runs on every handled failure, whether or not a note was written.
                SharedInstanceHolder121.Reset()
            End Try
        Catch ex1 As Exception
            ' Catches failures raised inside the inner handler itself, and passes affected and
            ' lastError along with all inputs.
            ErrorReporter.Report(ex1, endSession, sendMessage, q, form, s, t, direct, affected, lastError)
            Throw
        End Try
    End Sub
End Class
