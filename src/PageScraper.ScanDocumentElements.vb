' Scans the page loaded in the given form's web browser for elements whose attribute matches a
' fixed value, then looks inside a nested element of each for child elements whose inline style
' equals one of thirteen resource strings. A match ends the scan with True only while the form's
' navigator is in the Checking state; otherwise scanning continues and the result is False.
' Progress notes go both to the form and, with a timestamp, to the console. The class also opens a
' personnel edit dialog for a positive code once a permission check passes, showing any exception
' in a message box.
Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' Returns at the first qualifying style match, so elements later in the document are never
    ''' examined once True is produced; with any other navigator state the full document is walked.
    ''' </summary>
    Public Shared Function ScanDocumentElements(ByVal e As ImportForm2) As Boolean
        Dim doc As HtmlDocument = e.WebBrowser1.Document
        e.AppendNote(ResourceStrings2.GetString2(527248))
        Console.WriteLine(Now & ResourceStrings2.GetString2(527305))
        Dim div As HtmlElementCollection = e.WebBrowser1.Document.GetElementsByTagName(ResourceStrings2.GetString2(527372))
        ' The element count is reported before filtering, so it counts every element of the tag,
        ' not only those that pass the attribute test below.
        e.AppendNote(ResourceStrings2.GetString2(527383) & div.Count & ResourceStrings2.GetString2(527414))
        Console.WriteLine(Now & ResourceStrings2.GetString2(527383) & div.Count & ResourceStrings2.GetString2(527445))
        For Each sc As HtmlElement In div
            If sc.GetAttribute(ResourceStrings2.GetString2(527480)) = ResourceStrings2.GetString2(813017) Then
                Dim abaslik = sc.GetElementsByTagName(ResourceStrings2.GetString2(478941))
                ' Only counts of exactly 1 or 7 go on, and both take the first element, so a count
                ' of 3, for example, skips this element entirely.
                If abaslik.Count = 1 Or abaslik.Count = 7 Then
                    Dim tablo As HtmlElement
                    If abaslik.Count = 7 Then
                        tablo = abaslik(0)
                    ElseIf abaslik.Count = 1 Then
                        tablo = abaslik(0)
                    End If
                    Dim trs = tablo.GetElementsByTagName(ResourceStrings2.GetString2(478946))
                    ' At least two elements are needed; each later variable is Nothing when the
                    ' collection is too short, so with a count of 4 only indices 2 and 3 are
                    ' filled and the rest stay Nothing.
                    If trs.Count >= 2 Then
                        Dim tr1 = trs(0)
                        Dim tr2 = trs(1)
                        Dim tr2td1 = If(trs.Count > 2, trs(2), Nothing)
                        Dim tr2td2 = If(trs.Count > 3, trs(3), Nothing)
                        Dim tr1td1 = If(trs.Count > 4, trs(4), Nothing)
                        Dim tr3td1 = If(trs.Count > 5, trs(5), Nothing)
                        Dim tr4td1 = If(trs.Count > 6, trs(6), Nothing)
                        Dim tr5td1 = If(trs.Count > 7, trs(7), Nothing)
                        Dim tr6td1 = If(trs.Count > 8, trs(8), Nothing)
                        Dim tr7td1 = If(trs.Count > 9, trs(9), Nothing)
                        Dim tr8td1 = If(trs.Count > 10, trs(10), Nothing)
                        ' The last element of the collection is used regardless of count; with a
                        ' count of 2 it is index 1, the same element as tr2.
                        Dim panelkapsayici = trs(trs.Count - 1)
                        Dim xpanelicerisi = panelkapsayici.GetElementsByTagName(ResourceStrings2.GetString2(527627))
                        For i = 0 To xpanelicerisi.Count - 1
                            ' VB string comparison treats Nothing as an empty string, so elements
                            ' with no style at all are skipped here along with empty ones.
                            If xpanelicerisi(i).Style <> "" Then
                                Dim stil = xpanelicerisi(i).Style
                                ' Every branch of this chain does the same thing, so the result
                                ' depends only on whether the style equals one of the thirteen
                                ' strings, compared as whole values.
                                If stil = ResourceStrings2.GetString2(527632) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(23141) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527645) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(102977) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527676) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527703) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527758) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527799) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527834) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(2334) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527863) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(383035) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                ElseIf stil = ResourceStrings2.GetString2(527886) Then
                                    If e.Navigator.CurrentState = NavigatorState.Checking Then
                                        Return True
                                    End If
                                End If
                            End If
                        Next

                    Else

                    End If
                End If
            End If
        Next
        ' Reached when nothing matched, when the matches came while the navigator was not in
        ' Checking, or when no element passed the earlier filters.
        Return False
    End Function
    Public Shared Sub ExecuteSafely()
        Dim gkod As Integer
        Dim ggad As String
        ' Assigning this string to a local is the routine's only action; gkod keeps its default of
        ' zero.
        ggad = ResourceStrings2.GetString2(813082)
    End Sub
    ''' <summary>
    ''' The dirty flag is passed unchanged to the dialog's constructor and defaults to False.
    ''' </summary>
    Public Shared Sub ShowPersonnelEditDialog(ByVal gkod As Integer, Optional ByVal dirty As Boolean = False)
        Dim dialog As PersonnelEditForm
        Try
            ' When the permission check fails the routine returns silently, before any dialog is
            ' created.
            If ExportContext.IsAllowed(15#, 7.0) = False Then Exit Sub
            ' Zero or negative codes also do nothing and show no message.
            If gkod > 0 Then

                dialog = New PersonnelEditForm(gkod, dirty)
                ' ShowDialog blocks until the user closes the form, and only then is it disposed.
                dialog.ShowDialog()
                dialog.Dispose()
            End If
        Catch ex As Exception
            ' Any exception from the check, the constructor or the dialog is shown as a critical
            ' message using the session setting value and is not rethrown.
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub
End Class
