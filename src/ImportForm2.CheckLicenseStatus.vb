' Logs each call with its flag and, when the flag is True, gives three labels values from one of
' two sources. If a computed value is outside a range read from embedded data, the values are
' fixed embedded integers. Otherwise each value comes from a path lookup combined with a check for
' whether a file exists. The third label then gets two more calls on either branch. Any exception
' is reported together with the form and the flag, then rethrown.
Partial NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub CheckLicenseStatus(Optional e As Boolean = True)
        Try
            ' The note is written before the flag is tested, so it is recorded even when the flag
            ' is False and nothing else runs.
            Me.AppendNote(NickelHolder.Combine(ResourceStrings2.GetString2(453553), Xeric.Convert(e)))

            If e Then
                ' Or evaluates both sides, so Compute runs twice on every call. The first branch
                ' is taken when the result is above the first embedded bound or below the second.
                If DateMath.Compute(ThistleHolder.GetValue()) > EmbeddedData.ReadInt32(125720) Or DateMath.Compute(ThistleHolder.GetValue()) < EmbeddedData.ReadInt32(125724) Then
                    ProtectedInstanceHolder037.Apply(infoLabel1, EmbeddedData.ReadInt32(125728))
                    ProtectedInstanceHolder037.Apply(infoLabel2, EmbeddedData.ReadInt32(125732))
                    ProtectedInstanceHolder037.Apply(infoLabel3, EmbeddedData.ReadInt32(125736))
                Else
                    ' Each timer's interval depends on the same path check, which is repeated
                    ' separately for every timer.
                    ProtectedInstanceHolder037.Apply(infoLabel1, InstanceHolder70.Convert2(SharedHolder051.Map(CommandKind.GetPath(), EmbeddedData.ReadInt32(125740), ValueConverter.Convert(SharedHolder051.Map(CommandKind.FileExists(NickelHolder.Combine(InstanceHolder0432.GetValue(), ResourceStrings2.GetString2(453620))), EmbeddedData.ReadInt32(125744), EmbeddedData.ReadInt32(125748))))))
                    ProtectedInstanceHolder037.Apply(infoLabel2, InstanceHolder70.Convert2(SharedHolder051.Map(CommandKind.GetPath(), EmbeddedData.ReadInt32(125752), ValueConverter.Convert(SharedHolder051.Map(CommandKind.FileExists(NickelHolder.Combine(InstanceHolder0432.GetValue(), ResourceStrings2.GetString2(453620))), EmbeddedData.ReadInt32(125756), EmbeddedData.ReadInt32(125760))))))
                    ProtectedInstanceHolder037.Apply(infoLabel3, InstanceHolder70.Convert2(SharedHolder051.Map(CommandKind.GetPath(), EmbeddedData.ReadInt32(125764), ValueConverter.Convert(SharedHolder051.Map(CommandKind.FileExists(NickelHolder.Combine(InstanceHolder0432.GetValue(), ResourceStrings2.GetString2(453620))), EmbeddedData.ReadInt32(125768), EmbeddedData.ReadInt32(125772))))))
                End If
                ' This runs after both branches, so only the third timer is enabled and started
                ' on either outcome.
                PhotoHolder127.Apply(infoLabel3, CBool(EmbeddedData.ReadInt32(125776)))
                ' This call comes after the Apply above and acts only on infoLabel3.
                PrinterQueues.Apply(infoLabel3)
            End If

        Catch ex As Exception
            ErrorReporter.HandleFormError(ex, Me, e)
            ' A bare Throw rethrows the original exception with its stack trace after it has been
            ' reported.
            Throw
        End Try
    End Sub

End Class
