Imports DevExpress.XtraBars
Imports DevExpress.XtraVerticalGrid

Partial Public NotInheritable Class ChoiceSet


    ''' <summary>
    ''' Runs one of four actions chosen by e, building command text by concatenating resource-string
    ''' fragments with the caller's values, and returns True only when the last command executed
    ''' reports 1. Parameter o is inserted in every branch. Parameters q, r, s and t shape
    ''' Add/Update. Parameters w, x and u shape AddColumn. Parameter v selects the connection for
    ''' every executed command.
    ''' </summary>
    Public Shared Function ExecuteAction(ByVal e As ActionKind,
                                                      ByVal o As String,
                                                      Optional q As String = "",
                                                      Optional r As String = "",
                                                      Optional s As String = "",
                                                      Optional t As Boolean = False,
                                                      Optional u As Boolean = False,
                                                      Optional v As CommandKind.DbConnection = CommandKind.DbConnection.Yonetici,
                                                      Optional w As String = "Id",
                                                      Optional x As Boolean = True,
                                                      Optional y As Boolean = False) As Boolean

        Try

            ' Starts at 0, so an action kind matching no Case leaves it at 0 and the method
            ' returns False.
            Dim result As Integer
            Dim table As DataTable
            Dim i As Integer

            Select Case e
                Case ActionKind.Add,
                                                ActionKind.Update
                    ' Add and Update send identical text. r appears twice, each time followed by
                    ' the same optional fragment when t is True. When s is empty the whole s block
                    ' is omitted. Otherwise, if r trimmed and lowercased matches the Like pattern,
                    ' s is wrapped on both sides with an extra fragment, so the pattern result
                    ' decides how s is enclosed.
                    result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(535491) & o & ResourceStrings2.GetString2(535655) & q &
                                        ResourceStrings2.GetString2(18070) & ResourceStrings2.GetString2(535688) & o & ResourceStrings2.GetString2(535727) & q &
                                        ResourceStrings2.GetString2(96991) & r & IIf(t, ResourceStrings2.GetString2(535738), "") & ResourceStrings2.GetString2(535747) &
                                        IIf(s <> "",
                                            ResourceStrings2.GetString2(535758) &
                                            IIf(r.Trim.ToLower Like ResourceStrings2.GetString2(535777), ResourceStrings2.GetString2(35428), "") &
                                            s &
                                            IIf(r.Trim.ToLower Like ResourceStrings2.GetString2(535777), ResourceStrings2.GetString2(35428), "") &
                                            ResourceStrings2.GetString2(43269), "") &
                                        ResourceStrings2.GetString2(96991) & ResourceStrings2.GetString2(522314) & ResourceStrings2.GetString2(522325) &
                                        ResourceStrings2.GetString2(522023) & ResourceStrings2.GetString2(535794) & o & ResourceStrings2.GetString2(535819) & q &
                                        ResourceStrings2.GetString2(96991) & r & IIf(t, ResourceStrings2.GetString2(535738), "") &
                                        ResourceStrings2.GetString2(535848) & ResourceStrings2.GetString2(535861),
                                        v,
                                        "", 0, "", Nothing, "", DefaultOptions.Value)

                Case ActionKind.Delete

                    ' o is inserted twice into a single command, and the method's result comes
                    ' from this one call.
                    result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(535870) & o & ResourceStrings2.GetString2(535969) & o,
                                        v,
                                        "", 0, "", Nothing, "", DefaultOptions.Value)

                Case ActionKind.CopyFromUser

                    ' The lookup always uses the Yonetici connection, whatever v is, while the
                    ' commands that follow use v. Its text combines o and q.
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(536026) & o & ResourceStrings2.GetString2(540694) & q & ResourceStrings2.GetString2(355629),
                                        CommandKind.DbConnection.Yonetici,
                                        "", 0)

                    ' Runs one command per returned row, built from two column values of that row.
                    ' Each call overwrites result, so only the final command below decides the
                    ' return value. With zero rows the loop does nothing.
                    For i = 0 To table.Rows.Count - 1
                        result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(535794) & table.Rows.Item(i)(ResourceStrings2.GetString2(540735)) &
                                            ResourceStrings2.GetString2(540756) & table.Rows.Item(i)(ResourceStrings2.GetString2(540793)) &
                                            ResourceStrings2.GetString2(60490),
                                            v,
                                            "", 0, "", Nothing, "", DefaultOptions.Value)
                    Next

                    ' Runs after all per-row commands. With o = "A" and q = "B", both values
                    ' appear twice in the text.
                    result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(540824) & o & ResourceStrings2.GetString2(535655) & q &
                                        ResourceStrings2.GetString2(540980) & o & ResourceStrings2.GetString2(541011) & q,
                                        v,
                                        "", 0, "", Nothing, "", DefaultOptions.Value)

                Case ActionKind.AddColumn

                    ' o appears twice and w, defaulting to "Id", is inserted once. With the
                    ' defaults x = True and u = False, only the first optional fragment is added.
                    result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(541038) & o & ResourceStrings2.GetString2(541145) &
                                        o & ResourceStrings2.GetString2(19842) & w & ResourceStrings2.GetString2(541206) &
                                        IIf(x, ResourceStrings2.GetString2(541241), "") & IIf(u, ResourceStrings2.GetString2(541268), "") &
                                        ResourceStrings2.GetString2(541311),
                                        v,
                                        "", 0, "", Nothing, "", DefaultOptions.Value)

            End Select

            ' Only exactly 1 counts as success. Any other count, including 0 or several affected
            ' rows, falls through to False.
            If result = 1 Then Return True

        Catch hata As Exception

            ' Any exception is shown in a critical message box titled with SessionSettings.Value,
            ' and False is returned instead of rethrowing.
            MsgBox(hata.Message, MsgBoxStyle.Critical, SessionSettings.Value)

            Return False
        End Try

        ' Reached when no exception occurred but result was not 1.
        Return False

    End Function

End Class
