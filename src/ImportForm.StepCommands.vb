' These twelve private Boolean functions on ImportForm each build a string array, pass it with
' other arguments to AppStartup.ExecuteCommand, and turn the Integer it returns into True or
' False. The array length, the slot indices, the numeric arguments, the comparison values and the
' returned flags all come from EmbeddedData.ReadInt32, and every text comes from
' StringTable.GetString, so the behaviour is set by those stores rather than by literals here.
' None of the functions touches a field of the form, and each value is read when the function is
' called. Any exception is caught and discarded, and any path that reaches End Function without a
' Return yields False, the Boolean default.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

Partial Public NotInheritable Class ImportForm
    Inherits XtraForm

    ''' <summary>
    ''' Turns the command's result into one of two stored flags by comparing it against a threshold,
    ''' so every returned result selects a flag.
    ''' </summary>
    Private Function ConfirmSaveChanges() As Boolean
        Try
            ' The array length is read at run time, and the three indices below must fall inside
            ' it. An index outside it raises IndexOutOfRangeException, which the empty Catch
            ' absorbs, and the function returns False.
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30884))
            args(EmbeddedData.ReadInt32(30888)) = StringTable.GetString(144866)
            args(EmbeddedData.ReadInt32(30892)) = StringTable.GetString(145584)
            args(EmbeddedData.ReadInt32(30896)) = StringTable.GetString(147800)
            ' In every call in this file, the first, third and fifth arguments are String.Empty
            ' and the sixth is Nothing. Only the two numbers, the text argument and args differ
            ' between the functions.
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(30900), String.Empty, EmbeddedData.ReadInt32(30904), String.Empty, Nothing, StringTable.GetString(47988), args)
            ' A result below the stored threshold takes the first flag and any other result takes
            ' the second. Each flag is True exactly when its stored number is nonzero, so a stored
            ' 0 gives False and a stored 1 gives True.
            If result < EmbeddedData.ReadInt32(30908) Then
                Return EmbeddedData.ReadInt32(30912) <> 0
            Else
                Return EmbeddedData.ReadInt32(30916) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Uses the same threshold split as ConfirmSaveChanges, but with its own stored values and a
    ''' two-slot array.
    ''' </summary>
    Private Function ConfirmDiscardChanges() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30920))
            args(EmbeddedData.ReadInt32(30924)) = StringTable.GetString(148918)
            args(EmbeddedData.ReadInt32(30928)) = StringTable.GetString(149660)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(30932), String.Empty, EmbeddedData.ReadInt32(30936), String.Empty, Nothing, StringTable.GetString(150392), args)
            ' As in ConfirmSaveChanges, both branches return, so only an exception leads to the
            ' default False.
            If result < EmbeddedData.ReadInt32(30940) Then
                Return EmbeddedData.ReadInt32(30944) <> 0
            Else
                Return EmbeddedData.ReadInt32(30948) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Unlike the two threshold functions above, this one and the nine after it test the result for
    ''' equality with one stored value.
    ''' </summary>
    Private Function ConfirmOverwriteFile() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30952))
            args(EmbeddedData.ReadInt32(30956)) = StringTable.GetString(150425)
            args(EmbeddedData.ReadInt32(30960)) = StringTable.GetString(151913)
            args(EmbeddedData.ReadInt32(30964)) = StringTable.GetString(153597)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(30968), String.Empty, EmbeddedData.ReadInt32(30972), String.Empty, Nothing, StringTable.GetString(153989), args)
            ' Only a result equal to the stored value reaches the Return. Any other result falls
            ' through to End Function and yields False. Even a matching result gives False if the
            ' stored flag read below is 0.
            If result = EmbeddedData.ReadInt32(30976) Then
                Return EmbeddedData.ReadInt32(30980) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Follows the equality pattern with a two-slot array. A non-matching result, a failed read or
    ''' a thrown call all give False.
    ''' </summary>
    Private Function ConfirmDeleteRecord() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(30984))
            args(EmbeddedData.ReadInt32(30988)) = StringTable.GetString(154016)
            args(EmbeddedData.ReadInt32(30992)) = StringTable.GetString(155182)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(30996), String.Empty, EmbeddedData.ReadInt32(31000), String.Empty, Nothing, StringTable.GetString(156272), args)
            If result = EmbeddedData.ReadInt32(31004) Then
                Return EmbeddedData.ReadInt32(31008) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same two-slot equality pattern. Only its stored numbers and texts differ from
    ''' ConfirmDeleteRecord.
    ''' </summary>
    Private Function ConfirmExportData() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31012))
            args(EmbeddedData.ReadInt32(31016)) = StringTable.GetString(156303)
            args(EmbeddedData.ReadInt32(31020)) = StringTable.GetString(157975)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31024), String.Empty, EmbeddedData.ReadInt32(31028), String.Empty, Nothing, StringTable.GetString(158629), args)
            If result = EmbeddedData.ReadInt32(31032) Then
                Return EmbeddedData.ReadInt32(31036) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same two-slot equality pattern with its own stored values.
    ''' </summary>
    Private Function ConfirmImportData() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31040))
            args(EmbeddedData.ReadInt32(31044)) = StringTable.GetString(158654)
            args(EmbeddedData.ReadInt32(31048)) = StringTable.GetString(159894)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31052), String.Empty, EmbeddedData.ReadInt32(31056), String.Empty, Nothing, StringTable.GetString(162916), args)
            If result = EmbeddedData.ReadInt32(31060) Then
                Return EmbeddedData.ReadInt32(31064) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same two-slot equality pattern. The True case needs both a matching result and a nonzero
    ''' stored flag.
    ''' </summary>
    Private Function ConfirmResetSettings() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31068))
            args(EmbeddedData.ReadInt32(31072)) = StringTable.GetString(162945)
            args(EmbeddedData.ReadInt32(31076)) = StringTable.GetString(163845)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31080), String.Empty, EmbeddedData.ReadInt32(31084), String.Empty, Nothing, StringTable.GetString(164361), args)
            If result = EmbeddedData.ReadInt32(31088) Then
                Return EmbeddedData.ReadInt32(31092) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same two-slot equality pattern with its own stored values.
    ''' </summary>
    Private Function ConfirmCloseForm() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31096))
            args(EmbeddedData.ReadInt32(31100)) = StringTable.GetString(164404)
            args(EmbeddedData.ReadInt32(31104)) = StringTable.GetString(165372)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31108), String.Empty, EmbeddedData.ReadInt32(31112), String.Empty, Nothing, StringTable.GetString(166154), args)
            If result = EmbeddedData.ReadInt32(31116) Then
                Return EmbeddedData.ReadInt32(31120) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same two-slot equality pattern. Its final text argument comes from the same string-table
    ''' entry as in ConfirmRemoveItem and ConfirmCancelOperation.
    ''' </summary>
    Private Function ConfirmApplyUpdate() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31124))
            args(EmbeddedData.ReadInt32(31128)) = StringTable.GetString(166175)
            args(EmbeddedData.ReadInt32(31132)) = StringTable.GetString(167189)
            ' The text passed here is shared with the two functions below, so changing that
            ' string-table entry affects all three calls.
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31136), String.Empty, EmbeddedData.ReadInt32(31140), String.Empty, Nothing, StringTable.GetString(167809), args)
            If result = EmbeddedData.ReadInt32(31144) Then
                Return EmbeddedData.ReadInt32(31148) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same two-slot equality pattern. It passes the same text argument as ConfirmApplyUpdate but
    ''' its own array texts and numbers.
    ''' </summary>
    Private Function ConfirmRemoveItem() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31152))
            args(EmbeddedData.ReadInt32(31156)) = StringTable.GetString(167838)
            args(EmbeddedData.ReadInt32(31160)) = StringTable.GetString(169396)
            ' Reuses the text argument from ConfirmApplyUpdate.
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31164), String.Empty, EmbeddedData.ReadInt32(31168), String.Empty, Nothing, StringTable.GetString(167809), args)
            If result = EmbeddedData.ReadInt32(31172) Then
                Return EmbeddedData.ReadInt32(31176) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same two-slot equality pattern, again passing the text argument shared with
    ''' ConfirmApplyUpdate.
    ''' </summary>
    Private Function ConfirmCancelOperation() As Boolean
        Try
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31180))
            args(EmbeddedData.ReadInt32(31184)) = StringTable.GetString(170416)
            args(EmbeddedData.ReadInt32(31188)) = StringTable.GetString(171702)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31192), String.Empty, EmbeddedData.ReadInt32(31196), String.Empty, Nothing, StringTable.GetString(167809), args)
            If result = EmbeddedData.ReadInt32(31200) Then
                Return EmbeddedData.ReadInt32(31204) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Uses the largest argument array in this file, with six slots, and the equality test.
    ''' </summary>
    Private Function ConfirmRestartApplication() As Boolean
        Try
            ' The stored length must cover all six indices read below. If any index falls outside
            ' it, the exception is swallowed and False is returned before ExecuteCommand runs.
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31208))
            args(EmbeddedData.ReadInt32(31212)) = StringTable.GetString(172456)
            args(EmbeddedData.ReadInt32(31216)) = StringTable.GetString(173334)
            args(EmbeddedData.ReadInt32(31220)) = StringTable.GetString(174090)
            args(EmbeddedData.ReadInt32(31224)) = StringTable.GetString(174850)
            args(EmbeddedData.ReadInt32(31228)) = StringTable.GetString(175292)
            args(EmbeddedData.ReadInt32(31232)) = StringTable.GetString(179186)
            Dim result As Integer = AppStartup.ExecuteCommand(String.Empty, EmbeddedData.ReadInt32(31236), String.Empty, EmbeddedData.ReadInt32(31240), String.Empty, Nothing, StringTable.GetString(179956), args)
            ' As with the other equality functions, any result other than the stored value yields
            ' False.
            If result = EmbeddedData.ReadInt32(31244) Then
                Return EmbeddedData.ReadInt32(31248) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function

End Class
