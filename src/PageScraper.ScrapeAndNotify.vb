' Parses an HTML page into a list of items and builds one text row for each item whose due date
' passes a comparison. It sends the whole row array to one database command call, and the affected
' count from that call picks the outcome. A low count writes a failure record and shows an error
' balloon. Otherwise a message naming one item's month goes to Sable.Invoke. Results come from
' embedded integers converted to Boolean, so any nonzero value is True.
Imports HtmlAgilityPack
Imports DevExpress.Utils
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraEditors.Repository
Imports System.Linq.Expressions
Imports DRAVATRA_Helper
Imports DevExpress.XtraPrinting.Native

Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' Takes the page markup as a string. It returns one fixed result after an early exit, another
    ''' after normal completion, and a third when any exception is raised.
    ''' </summary>
    Public Shared Function ScrapeAndNotify(ByVal html As String) As Boolean
        Try
            ' If the check on the raw markup exceeds the threshold, the method returns at once,
            ' before any parsing, logging or database work.
            If TypeHolder69.Run(html, ResourceStrings2.GetString2(789117)) > EmbeddedData.ReadInt32(206660) Then
                Return EmbeddedData.ReadInt32(206664)
            End If
            Sable.Invoke(ResourceStrings2.GetString2(791428))
            Dim htmlDoc As HtmlAgilityPack.HtmlDocument = ImageHost.Invoke()
            StripHost.Run(htmlDoc, html)
            ' ParseTable receives the raw markup string, not the HtmlDocument built just above.
            Dim itemList = ParseTable(html)
            ' The message reports the item count before any date filtering, so it can be larger
            ' than the number of rows later built.
            Sable.Invoke(NickelHolder.Invoke(ResourceStrings2.GetString2(791517), InstanceHolder02.Invoke(SharedInstanceHolder084.Run(itemList))))
            ' When the count is not above this threshold, no command runs and control falls
            ' through to the normal-completion result.
            If SharedInstanceHolder084.Run(itemList) > EmbeddedData.ReadInt32(206668) Then
                ' The array is sized from the item count plus an offset so that every position
                ' rowIndex can reach fits.
                Dim rows = StringArrayFactory.CreateArray(SharedInstanceHolder084.Run(itemList) + EmbeddedData.ReadInt32(206672))
                Dim rowIndex As Integer = 0
                For Each item In itemList
                    ' rowIndex advances for every item, matched or not, so each row keeps its
                    ' source entry's position and skipped entries leave unset slots.
                    rowIndex += EmbeddedData.ReadInt32(206676)
                    ' Items whose due date fails this comparison build no row, and their slot in
                    ' rows stays Nothing when the array is sent.
                    If SharedHolder1472.Invoke(item.DueDate, Vortex.Invoke(ResourceStrings2.GetString2(321979))) > EmbeddedData.ReadInt32(206680) Then
                        Dim rowParts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(206684))
                        rowParts(EmbeddedData.ReadInt32(206688)) = ResourceStrings2.GetString2(791550)
                        rowParts(EmbeddedData.ReadInt32(206692)) = InstanceHolder02.Invoke(item.Month)
                        rowParts(EmbeddedData.ReadInt32(206696)) = ResourceStrings2.GetString2(791677)
                        rowParts(EmbeddedData.ReadInt32(206700)) = item.Status
                        rowParts(EmbeddedData.ReadInt32(206704)) = ResourceStrings2.GetString2(791710)
                        ' Both date pieces use the same format string, so this value and the one
                        ' set later are identical text.
                        rowParts(EmbeddedData.ReadInt32(206708)) = CommandKind.FormatField(item.DueDate, ResourceStrings2.GetString2(19945))
                        rowParts(EmbeddedData.ReadInt32(206712)) = ResourceStrings2.GetString2(62809)
                        ' The same sum of these four fields is written again further down, so the
                        ' row carries it twice.
                        rowParts(EmbeddedData.ReadInt32(206716)) = InstanceHolder02.Invoke(item.Duration + item.Sequence + item.Phase + item.Order)
                        rowParts(EmbeddedData.ReadInt32(206720)) = ResourceStrings2.GetString2(36914)
                        rowParts(EmbeddedData.ReadInt32(206724)) = InstanceHolder02.Invoke(item.Month)
                        rowParts(EmbeddedData.ReadInt32(206728)) = ResourceStrings2.GetString2(42852)
                        rowParts(EmbeddedData.ReadInt32(206732)) = item.Task
                        rowParts(EmbeddedData.ReadInt32(206736)) = ResourceStrings2.GetString2(40244)
                        rowParts(EmbeddedData.ReadInt32(206740)) = item.Status
                        rowParts(EmbeddedData.ReadInt32(206744)) = ResourceStrings2.GetString2(791902)
                        rowParts(EmbeddedData.ReadInt32(206748)) = CommandKind.FormatField(item.DueDate, ResourceStrings2.GetString2(19945))
                        rowParts(EmbeddedData.ReadInt32(206752)) = ResourceStrings2.GetString2(792019)
                        rowParts(EmbeddedData.ReadInt32(206756)) = InstanceHolder02.Invoke(item.Duration + item.Sequence + item.Phase + item.Order)
                        rowParts(EmbeddedData.ReadInt32(206760)) = ResourceStrings2.GetString2(107896)
                        rowParts(EmbeddedData.ReadInt32(206764)) = InstanceHolder02.Invoke(item.Month)
                        rowParts(EmbeddedData.ReadInt32(206768)) = ResourceStrings2.GetString2(791677)
                        rowParts(EmbeddedData.ReadInt32(206772)) = item.Status
                        rowParts(EmbeddedData.ReadInt32(206776)) = ResourceStrings2.GetString2(792040)
                        ' rowIndex is incremented before this store, so the first item is written
                        ' at the step value rather than at index zero.
                        rows(rowIndex) = Cobalt.Invoke(rowParts)
                    End If
                Next
                ' A single call carries every row, including unset slots. The remaining arguments
                ' are empty strings or Nothing.
                Dim affected As Integer = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(206780), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(206784), "", Nothing, ResourceStrings2.GetString2(792053), rows)
                If affected < EmbeddedData.ReadInt32(206788) Then
                    ' The failure record carries the current user's name and the whole
                    ' row array.
                    CommandKind.ReportFailure(ResourceStrings2.GetString2(792076), ResourceStrings2.GetString2(792145), ExportContext.AuthCredentials.UserName, "", rows, ErrorHolder.Error)
                    ShowBalloonTip(ResourceStrings2.GetString2(790739), ResourceStrings2.GetString2(790780), CType(EmbeddedData.ReadInt32(206792), ToolTipIcon), EmbeddedData.ReadInt32(206796), Nothing, ErrorNotificationHolder.ErrorNotification)
                Else
                    ' The item is chosen by a fixed position in itemList, so it need not be one of
                    ' the items that produced a row.
                    Dim curItem = ElementHolder.Run(itemList, EmbeddedData.ReadInt32(206800))
                    Sable.Invoke(NickelHolder.Invoke(InstanceHolder02.Invoke(curItem.Month), ResourceStrings2.GetString2(790903)))
                End If
            End If
            Return EmbeddedData.ReadInt32(206804)
        Catch ex As Exception
            ' The exception object is not used, so the caller cannot tell a parse failure from a
            ' database failure.
            Return EmbeddedData.ReadInt32(206808)
        End Try
    End Function
End Class
