' Runs a caller-supplied database command for a named object of a given type, checking for that
' object before and after. A query built from the type and name is run first; if it returns rows,
' a type-specific command string is chosen and run against the same object. Unless skipCheck is
' set, commandText is then run, optionally after a substring is removed. A second lookup on the
' same type and name decides the result. Any exception is reported in a message box, with extra
' detail when AccessFlags allows, and the function returns False.
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraVerticalGrid
Imports ElveNix.lib
Imports HtmlAgilityPack
Imports System.Text

Partial Public NotInheritable Class ChoiceSet

    ''' <summary>
    ''' All queries and commands go through the same connection argument. The Boolean comes from
    ''' embedded flags on the Try paths and is False only after an exception.
    ''' </summary>
    Public Shared Function TryRunCommand(ByVal objectName As String, ByVal commandText As String, ByVal objectType As String, Optional ByVal skipCheck As Boolean = False, Optional ByVal connection As CommandKind.DbConnection = 1) As Boolean

        Try

            ' The query text is built by joining an array of fixed pieces with objectType and
            ' objectName, so both values become part of the SQL text unchanged.
            Dim p As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(152636))
            p(EmbeddedData.ReadInt32(152640)) = StringTable.GetString(541414)
            p(EmbeddedData.ReadInt32(152644)) = objectType
            p(EmbeddedData.ReadInt32(152648)) = StringTable.GetString(541495)
            p(EmbeddedData.ReadInt32(152652)) = objectName
            p(EmbeddedData.ReadInt32(152656)) = StringTable.GetString(35428)

            Dim cExist_Sql As DataTable = AppStartup.QueryTable(Cobalt.Concat(p), connection, "", EmbeddedData.ReadInt32(152660))

            ' cExist_Value is true only when the lookup returns more rows than the embedded
            ' threshold, and only then does the first command run.
            Dim cExist_Value As Boolean = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(cExist_Sql)) > EmbeddedData.ReadInt32(152664)
            Dim cProc As String = ""
            Dim affected As Integer

            If cExist_Value Then

                ' Each Map picks its string when the comparison of objectType with one constant
                ' gives the expected result, and otherwise passes on the next nested level. The
                ' first match among the four tests wins, and no match leaves cProc empty. Because
                ' these are ordinary calls, every level is evaluated even after an earlier match.
                cProc = DefaultHolder55.ToText(SharedHolder051.Map(SharedHolder048.CompareStrings(objectType, StringTable.GetString(295922), EmbeddedData.ReadInt32(152668) <> 0) = EmbeddedData.ReadInt32(152672), StringTable.GetString(541520), ObjectIdentityProvider.Resolve(SharedHolder051.Map(SharedHolder048.CompareStrings(objectType, StringTable.GetString(541529), EmbeddedData.ReadInt32(152676) <> 0) = EmbeddedData.ReadInt32(152680), StringTable.GetString(541534), ObjectIdentityProvider.Resolve(SharedHolder051.Map(SharedHolder048.CompareStrings(objectType, StringTable.GetString(296630), EmbeddedData.ReadInt32(152684) <> 0) = EmbeddedData.ReadInt32(152688), StringTable.GetString(541551), ObjectIdentityProvider.Resolve(SharedHolder051.Map(SharedHolder048.CompareStrings(objectType, StringTable.GetString(274208), EmbeddedData.ReadInt32(152692) <> 0) = EmbeddedData.ReadInt32(152696), StringTable.GetString(541566), ""))))))))

                p = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(152700))
                p(EmbeddedData.ReadInt32(152704)) = StringTable.GetString(541585)
                p(EmbeddedData.ReadInt32(152708)) = cProc
                p(EmbeddedData.ReadInt32(152712)) = StringTable.GetString(541596)
                p(EmbeddedData.ReadInt32(152716)) = objectName
                p(EmbeddedData.ReadInt32(152720)) = StringTable.GetString(60490)

                ' This first command joins cProc with objectName. Its row count in affected is
                ' overwritten later and never read.
                affected = AppStartup.ExecuteCommand(Cobalt.Concat(p), connection, "", EmbeddedData.ReadInt32(152724), "", Nothing, "", DefaultOptions.Value)

            End If

            ' With skipCheck the function returns here, so commandText and the second lookup never
            ' run.
            If skipCheck Then

                Return EmbeddedData.ReadInt32(152728) <> 0

            End If

            ' The substring is removed from commandText only when PhotoHolder046.Check() is true,
            ' and the catch block then shows this edited text.
            If PhotoHolder046.Check() Then commandText = SharedInstanceHolder044.Replace(commandText, StringTable.GetString(541613), "", EmbeddedData.ReadInt32(152732), EmbeddedData.ReadInt32(152736), CType(EmbeddedData.ReadInt32(152740), Microsoft.VisualBasic.CompareMethod))

            affected = AppStartup.ExecuteCommand(commandText, connection, "", EmbeddedData.ReadInt32(152744), "", Nothing, "", DefaultOptions.Value)

            p = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(152748))
            p(EmbeddedData.ReadInt32(152752)) = StringTable.GetString(541644)
            p(EmbeddedData.ReadInt32(152756)) = objectType
            p(EmbeddedData.ReadInt32(152760)) = StringTable.GetString(541495)
            p(EmbeddedData.ReadInt32(152764)) = objectName
            p(EmbeddedData.ReadInt32(152768)) = StringTable.GetString(35428)

            ' This lookup uses the same objectType and objectName as the first, but starts with a
            ' different leading piece. It checks the object's state after commandText has run.
            cExist_Sql = AppStartup.QueryTable(Cobalt.Concat(p), connection, "", EmbeddedData.ReadInt32(152772))

            ' The result depends only on whether the row count equals the embedded value. Both
            ' outcomes come from embedded flags.
            If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(cExist_Sql)) = EmbeddedData.ReadInt32(152776) Then

                Return EmbeddedData.ReadInt32(152780) <> 0

            End If

            Return EmbeddedData.ReadInt32(152784) <> 0

        Catch ex As Exception

            ' Any failure in the queries, commands or string building ends up here. mSay and
            ' mDetail are assigned but never read.
            Dim mSay As Microsoft.VisualBasic.MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Combine(StringTable.GetString(541731), InstanceHolder403.GetMessage(ex)), CType(EmbeddedData.ReadInt32(152788), Microsoft.VisualBasic.MsgBoxStyle), SessionSettings.Value)

            If AccessFlags.IsEnabled() Then

                ' The detail message shows objectName, the possibly edited commandText and
                ' objectType, each after a fixed label.
                Dim p As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(152792))
                p(EmbeddedData.ReadInt32(152796)) = StringTable.GetString(541766)
                p(EmbeddedData.ReadInt32(152800)) = objectName
                p(EmbeddedData.ReadInt32(152804)) = StringTable.GetString(541791)
                p(EmbeddedData.ReadInt32(152808)) = commandText
                p(EmbeddedData.ReadInt32(152812)) = StringTable.GetString(541814)
                p(EmbeddedData.ReadInt32(152816)) = objectType

                Dim mDetail As Microsoft.VisualBasic.MsgBoxResult = MessageBoxHelper.ShowMessage(Cobalt.Concat(p), CType(EmbeddedData.ReadInt32(152820), Microsoft.VisualBasic.MsgBoxStyle), SessionSettings.Value)

            End If

        End Try

        ' This line is reached only after the catch block, because every path through the Try
        ' returns.
        Return False

    End Function

End Class
