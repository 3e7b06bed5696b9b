' Reads stored figures for one record and, when its rows are too few or its stored value has
' changed, sends batches of generated command strings to the database before showing the record's
' final rows in the grid. Three values are read first: two integer counts and a single-precision
' figure. Every later query, loop bound and generated string is built from them and the record id.
' Each batch is first held in a string array and then passed whole to AppStartup.ExecuteCommand.
' Any exception ends the work and is shown to the user in a message box.
Imports Microsoft.VisualBasic.CompilerServices

Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' The grid is touched only at the end, to bind the last query's table as its data source.
    ''' </summary>
    Public Shared Sub ExportToSpreadsheet(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal recordId As Integer)
        Dim Adet As Integer
        Dim C_Don As DataTable
        Dim Son As Integer
        Dim x4 As Single
        Dim Karemi As Integer, Sonuc As Integer
        Dim newline3 As String()
        Dim Add7 As Integer, YeniAdet As Integer, SonAdet As Integer
        Dim newline4 As String()
        Dim Add10 As Integer, Add11 As Integer
        Try
            ' A record id equal to this stored constant leaves the method before any query is run.
            If recordId = EmbeddedData.ReadInt32(213620) Then Exit Sub
            ' The query text is a resource string with the record id appended, so recordId goes
            ' straight into the command text.
            C_Don = AppStartup.QueryTable(ResourceStrings2.GetString2(821926) & recordId, CType(EmbeddedData.ReadInt32(213624), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213628))
            Son = EmbeddedData.ReadInt32(213632)
            ' Adet, Karemi and x4 are all taken from the first query's table, from the row at a
            ' stored index. They set the array sizes and loop ranges that follow.
            Adet = CInt(C_Don.Rows(EmbeddedData.ReadInt32(213636))(ResourceStrings2.GetString2(78088)))
            Karemi = CInt(C_Don.Rows(EmbeddedData.ReadInt32(213640))(ResourceStrings2.GetString2(80141)))
            x4 = CSng(C_Don.Rows(EmbeddedData.ReadInt32(213644))(ResourceStrings2.GetString2(731645)))
            C_Don = AppStartup.QueryTable(ResourceStrings2.GetString2(822724) & recordId & ResourceStrings2.GetString2(822864), CType(EmbeddedData.ReadInt32(213648), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213652))
            ' `Or` evaluates both tests. The rows are rebuilt when the count equals a stored
            ' constant or is below Karemi + Adet plus a constant.
            If C_Don.Rows.Count = EmbeddedData.ReadInt32(213656) Or C_Don.Rows.Count < Karemi + Adet + EmbeddedData.ReadInt32(213660) Then
                ' The array is sized from Adet + Karemi plus two constants. Slots the code below
                ' never fills stay Nothing inside the batch.
                ReDim newline3(Adet + Karemi + EmbeddedData.ReadInt32(213664) + EmbeddedData.ReadInt32(213668) - 1)
                ' x4 is turned into text with one resource string swapped for another, and every
                ' command that embeds x4 does this the same way.
                newline3(EmbeddedData.ReadInt32(213672)) = ResourceStrings2.GetString2(822895) & recordId & ResourceStrings2.GetString2(823029) & recordId & ResourceStrings2.GetString2(823237) & x4.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(43269)
                ' The loop starts at a constant multiple of Adet and runs to Karemi minus a
                ' constant. If the start is past the end, no rows are written.
                For Add7 = EmbeddedData.ReadInt32(213708) * Adet To Karemi - EmbeddedData.ReadInt32(213712)
                    ' IIf evaluates all its arguments before choosing. The suffix comes from one
                    ' of three cases: Add7 equals a constant, Add7 is below another, where its
                    ' absolute value is used, or neither.
                    newline3(Son) = ResourceStrings2.GetString2(822895) & recordId & ResourceStrings2.GetString2(823278) & Add7 & ResourceStrings2.GetString2(823301) & recordId & ResourceStrings2.GetString2(36914) & Add7 & ResourceStrings2.GetString2(42852) & IIf(Add7 = EmbeddedData.ReadInt32(213716), ResourceStrings2.GetString2(823461), IIf(Add7 < EmbeddedData.ReadInt32(213720), Math.Abs(Add7) & ResourceStrings2.GetString2(823480), Add7 & ResourceStrings2.GetString2(823495))) & ResourceStrings2.GetString2(823518) & x4.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(43269)
                    Son = Son + EmbeddedData.ReadInt32(213724)
                Next
                ' The extra command at index Adet + Karemi + constant is added only when Karemi is
                ' above a stored threshold.
                If Karemi > EmbeddedData.ReadInt32(213732) Then
                    newline3(Adet + Karemi + EmbeddedData.ReadInt32(213736)) = ResourceStrings2.GetString2(822895) & recordId & ResourceStrings2.GetString2(823533) & recordId & ResourceStrings2.GetString2(823723) & x4.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(43269)
                End If
                Sonuc = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(213772), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213776), "", Nothing, ResourceStrings2.GetString2(823760), newline3)
            End If
            C_Don = AppStartup.QueryTable(ResourceStrings2.GetString2(823779) & recordId & ResourceStrings2.GetString2(824069), CType(EmbeddedData.ReadInt32(213780), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(213784))
            ' If the compared column is DBNull, it takes the value of another column in the same
            ' row. That keeps the comparison with x4 from acting on DBNull.
            If C_Don.Rows(EmbeddedData.ReadInt32(213788))(ResourceStrings2.GetString2(731645)) Is DBNull.Value Then C_Don.Rows(EmbeddedData.ReadInt32(213792))(ResourceStrings2.GetString2(731645)) = C_Don.Rows(EmbeddedData.ReadInt32(213796))(ResourceStrings2.GetString2(824110))
            ' The comparison is late-bound, between an Object cell and x4. Work follows only when
            ' they differ.
            If C_Don.Rows(EmbeddedData.ReadInt32(213800))(ResourceStrings2.GetString2(731645)) = x4 Then
            Else
                Son = EmbeddedData.ReadInt32(213808)
                ReDim newline4(EmbeddedData.ReadInt32(213812) - 1)
                Dim ca_neh As Type = GetType(Math)
                Dim mn2 As String = ResourceStrings2.GetString2(824127)
                Dim Satir As DataRow = C_Don.Rows(EmbeddedData.ReadInt32(213824))
                Dim Alan As String = ResourceStrings2.GetString2(731645)
                Dim ms As Object() = New Object() {Satir(Alan)}
                Dim rs2 As Boolean() = New Boolean() {True}
                ' A Math method whose name comes from a resource string is called late-bound on
                ' the cell's value. rs2 asks for the argument to be copied back after the call.
                Dim dger As Object = NewLateBinding.LateGet(Nothing, ca_neh, mn2, ms, Nothing, Nothing, rs2)
                ' When the copy-back flag is still set, the possibly changed argument is written
                ' back into the same DataRow cell.
                If rs2(0) Then Satir(Alan) = ms(0)
                ' CInt rounds half to even, so a result of 2.5 becomes 2 and 3.5 becomes 4.
                YeniAdet = CInt(dger)
                ' SonAdet is the cell value minus YeniAdet, scaled by a stored factor and
                ' converted with CInt. It is compared against Karemi below.
                SonAdet = CInt((C_Don.Rows(EmbeddedData.ReadInt32(213848))(ResourceStrings2.GetString2(731645)) - YeniAdet) * EmbeddedData.ReadInt32(213852))
                ' When the new count is higher than Adet, one command built from Adet goes into
                ' the batch. When it is lower, the loop writes one command per step in the range
                ' set by Adet and YeniAdet. When they are equal, nothing is added here.
                If YeniAdet > Adet Then
                    newline4(Son) = ResourceStrings2.GetString2(824138) & recordId & ResourceStrings2.GetString2(824239) & (EmbeddedData.ReadInt32(213856) * Adet)
                    Son = Son + EmbeddedData.ReadInt32(213860)
                Else
                    If YeniAdet < Adet Then
                        For Add10 = EmbeddedData.ReadInt32(213864) * Adet To EmbeddedData.ReadInt32(213868) * YeniAdet - EmbeddedData.ReadInt32(213872)
                            newline4(Son) = ResourceStrings2.GetString2(822895) & recordId & ResourceStrings2.GetString2(823278) & Add10 & ResourceStrings2.GetString2(824294) & recordId & ResourceStrings2.GetString2(36914) & Add10 & ResourceStrings2.GetString2(42852) & Math.Abs(Add10) & ResourceStrings2.GetString2(824470) & x4.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(43269)
                            Son = Son + EmbeddedData.ReadInt32(213932)
                        Next
                    End If
                End If
                ' When SonAdet is higher than Karemi, a command with Karemi goes in, plus another
                ' if Karemi equals a stored value. When it is lower, the missing commands from
                ' SonAdet up to Karemi are generated.
                If SonAdet > Karemi Then
                    newline4(Son) = ResourceStrings2.GetString2(824138) & recordId & ResourceStrings2.GetString2(824499) & Karemi
                    Son = Son + EmbeddedData.ReadInt32(213940)
                    If Karemi = EmbeddedData.ReadInt32(213944) Then
                        newline4(Son) = ResourceStrings2.GetString2(824138) & recordId & ResourceStrings2.GetString2(824554)
                        Son = Son + EmbeddedData.ReadInt32(213948)
                    End If
                Else
                    If SonAdet < Karemi Then
                        newline4(EmbeddedData.ReadInt32(213952)) = ResourceStrings2.GetString2(822895) & recordId & ResourceStrings2.GetString2(823533) & recordId & ResourceStrings2.GetString2(823723) & x4.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(43269)
                        For Add11 = SonAdet To Karemi - EmbeddedData.ReadInt32(213988)
                            newline4(Son) = ResourceStrings2.GetString2(822895) & recordId & ResourceStrings2.GetString2(823278) & Add11 & ResourceStrings2.GetString2(824294) & recordId & ResourceStrings2.GetString2(36914) & Add11 & ResourceStrings2.GetString2(42852) & IIf(Add11 = EmbeddedData.ReadInt32(213992), ResourceStrings2.GetString2(823461), IIf(Add11 < EmbeddedData.ReadInt32(213996), Math.Abs(Add11) & ResourceStrings2.GetString2(823480), Add11 & ResourceStrings2.GetString2(823495))) & ResourceStrings2.GetString2(823518) & x4.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(43269)
                            Son = Son + EmbeddedData.ReadInt32(214000)
                        Next
                    End If
                End If
                newline4(EmbeddedData.ReadInt32(214008)) = ResourceStrings2.GetString2(824581) & x4.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(122180) & recordId
                Sonuc = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(214012), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(214016), "", Nothing, ResourceStrings2.GetString2(823760), newline4)
            End If
            ' The rows are queried again after both possible batches, so the grid shows the data
            ' after any change.
            C_Don = AppStartup.QueryTable(ResourceStrings2.GetString2(824670) & recordId & ResourceStrings2.GetString2(824069), CType(EmbeddedData.ReadInt32(214020), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(214024))
            grid.DataSource = C_Don
        Catch ex As Exception
            ' The message joins a resource prefix with the exception text. The box style comes
            ' from a stored constant, and the title from SessionSettings.Value.
            Dim msj As MsgBoxResult = MsgBox(ResourceStrings2.GetString2(825828) & ex.Message, CType(EmbeddedData.ReadInt32(214028), MsgBoxStyle), SessionSettings.Value)
        End Try
    End Sub
End Class
