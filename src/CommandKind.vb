' Shared services (AccessFlags is its second name): database calls, log, text, date, file and image helpers.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Security.Principal

Public Class CommandKind

    Public Enum DbConnection
        Main
        Local
        [Default]
        Customer
        Master
        OleDb
        Text
        SelectQuery
        UpdateProcedure
        Exec
        Satiral
        YibfInsert
        MesajGonder
        SMSGonder
        PingTest
        Yonetici
        fisBaslik
        GirenVeri
        YPDS3
        YPDS7 = Integer.MaxValue
    End Enum

    Public Enum ImportMode
        Normal
    End Enum

    Public Enum RunProgramParameters
        Yok
    End Enum

    Public Shared ErrorDisplay As Boolean = True
    Public Shared LogFile As String = Path.Combine(Application.StartupPath, "ErrorLog.txt")

    ''' <summary>The OLE DB kind reads through the System.Data.OleDb provider (Mono has none: GetFactory throws InvalidOperationException), every other kind through SqlClient.</summary>
    Public Shared Function GetDataTable(sql As String, connectionString As String, Optional tableName As String = "", Optional timeout As Integer = 60, Optional mode As ImportMode = ImportMode.Normal, Optional database As String = "", Optional extra As String = "", Optional parameters As Object() = Nothing, Optional kind As DbConnection = DbConnection.Main) As DataTable
        Dim table As New DataTable(tableName)
        Dim factory As DbProviderFactory = If(kind = DbConnection.OleDb, DbProviderFactories.GetFactory("System.Data.OleDb"), SqlClientFactory.Instance)
        Using connection = factory.CreateConnection(), command = connection.CreateCommand(), adapter = factory.CreateDataAdapter()
            connection.ConnectionString = connectionString
            command.CommandText = sql
            command.CommandTimeout = timeout
            AddParameters(command, parameters)
            adapter.SelectCommand = command
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Public Shared Function ExecuteNonQuery(sql As String, connectionString As String, Optional timeout As Integer = 60, Optional blobName As String = "", Optional blobData As Byte() = Nothing, Optional mode As ImportMode = ImportMode.Normal, Optional database As String = "", Optional extra As String = "", Optional batchName As String = "", Optional batch As String() = Nothing, Optional parameters As Object() = Nothing) As Integer
        Dim affected As Integer
        Dim selected As Object = Nothing
        Using connection As New SqlConnection(connectionString)
            connection.Open()
            If sql <> "" Then
                Using command As New SqlCommand(sql, connection)
                    command.CommandTimeout = timeout
                    If blobName <> "" Then command.Parameters.Add(blobName, SqlDbType.VarBinary, -1).Value = If(blobData Is Nothing, CObj(DBNull.Value), blobData)
                    AddParameters(command, parameters)
                    ' A statement that selects a value (an INSERT with OUTPUT Inserted.id, or SELECT SCOPE_IDENTITY()) gives that value, the new record's id; others give the rows affected.
                    Using reader As SqlDataReader = command.ExecuteReader()
                        If reader.Read() Then selected = reader(0)
                        reader.Close()
                        affected += reader.RecordsAffected
                    End Using
                End Using
            End If
            If batch IsNot Nothing AndAlso batch.Length > 0 Then
                Using transaction As SqlTransaction = If(batchName = "", connection.BeginTransaction(), connection.BeginTransaction(batchName))
                    For Each statement As String In batch
                        If String.IsNullOrEmpty(statement) Then Continue For
                        Using command As New SqlCommand(statement, connection, transaction)
                            command.CommandTimeout = timeout
                            affected += command.ExecuteNonQuery()
                        End Using
                    Next
                    transaction.Commit()
                End Using
            End If
        End Using
        Return If(selected Is Nothing OrElse TypeOf selected Is DBNull, affected, CInt(selected))
    End Function

    ''' <summary>Adds parameters, given as name and value pairs (name, value, name, value, ...), to command.</summary>
    Private Shared Sub AddParameters(command As DbCommand, parameters As Object())
        If parameters Is Nothing Then Exit Sub
        For i As Integer = 0 To parameters.Length - 2 Step 2
            Dim parameter As DbParameter = command.CreateParameter()
            parameter.ParameterName = CStr(parameters(i))
            parameter.Value = If(parameters(i + 1), DBNull.Value)
            command.Parameters.Add(parameter)
        Next
    End Sub

    Public Shared Function EnsureDbObject(connectionString As String, mode As ImportMode, name As String, script As String, Optional kind As String = "", Optional recreate As Boolean = False, Optional quiet As Boolean = False) As Boolean
        Try
            If IsAvailable(name, connectionString, "OBJECT_ID") Then Return True
            ExecuteNonQuery(script, connectionString)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function RecordExists(connectionString As String, mode As ImportMode, name As String, script As String, Optional kind As String = "", Optional recreate As Boolean = False, Optional quiet As Boolean = False) As Boolean
        Return EnsureDbObject(connectionString, mode, name, script, kind, recreate, quiet)
    End Function

    Public Shared Function IsAvailable(name As String, connectionString As String, Optional idFunction As String = "DB_ID") As Boolean
        Using connection As New SqlConnection(connectionString), command As New SqlCommand("SELECT " & If(idFunction = "OBJECT_ID", "OBJECT_ID", "DB_ID") & "(@name)", connection)
            command.Parameters.AddWithValue("@name", name)
            connection.Open()
            Return Not IsDBNull(command.ExecuteScalar())
        End Using
    End Function

    Public Shared Function Matches(name As String, connectionString As String) As Boolean
        Return IsAvailable(name, connectionString)
    End Function

    Public Shared Function Open(name As String, userKey As String, password As String, connectionString As String, Optional catalogKey As String = "") As Boolean
        Try
            Dim builder As New SqlConnectionStringBuilder(connectionString) With {.InitialCatalog = name}
            Using connection As New SqlConnection(builder.ConnectionString)
                connection.Open()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function BuildDataSet(mode As ImportMode, master As DataTable, detail As DataTable, masterColumn As String, detailColumn As String, relationName As String, Optional grid As Object = Nothing, Optional view As Object = Nothing) As DataSet
        Dim data As New DataSet()
        data.Tables.Add(master)
        data.Tables.Add(detail)
        data.Relations.Add(relationName, master.Columns(masterColumn), detail.Columns(detailColumn))
        If grid IsNot Nothing Then grid.DataSource = master
        Return data
    End Function

    Public Shared Function ShowErrors() As Boolean
        Return ErrorDisplay
    End Function

    Public Shared Function ShouldShowErrors() As Boolean
        Return ErrorDisplay
    End Function

    Public Shared Function IsErrorDisplayEnabled() As Boolean
        Return ErrorDisplay
    End Function

    Public Shared Function IsEnabled() As Boolean
        Return Debugger.IsAttached
    End Function

    Public Shared Function IsActive() As Boolean
        Return IsEnabled()
    End Function

    Public Shared Function GetPath() As Boolean
        Return IsEnabled()
    End Function

    Public Shared Function AllowClose() As Boolean
        Return IsEnabled()
    End Function

    Public Shared Function IsAdministrator() As Boolean
        Return New WindowsPrincipal(WindowsIdentity.GetCurrent()).IsInRole(WindowsBuiltInRole.Administrator)
    End Function

    Public Shared Function IsAuthorized() As Boolean
        Return IsAdministrator()
    End Function

    Public Shared Function ModalAcikmi() As Boolean
        For Each open As Form In Application.OpenForms
            If open.Modal Then Return True
        Next
        Return False
    End Function

    Public Shared Sub Apply(code As Integer)
        Debug.WriteLine(code)
    End Sub

    Public Shared Sub Notify(code As Integer)
        Apply(code)
    End Sub

    Public Shared Sub Signal(code As Integer)
        Apply(code)
    End Sub

    Public Shared Sub WriteStatus(code As Integer)
        Apply(code)
    End Sub

    Public Shared Sub DebugPause(code As Integer)
        Apply(code)
    End Sub

    Public Shared Sub SetErrorCode(code As Integer)
        Apply(code)
    End Sub

    Public Shared Function WriteLog(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Try
            Dim lines As New List(Of String) From {Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & " [" & Convert.ToString(source) & "/" & Convert.ToString(level) & "] " & subject, body}
            If commands IsNot Nothing Then lines.AddRange(commands)
            If err IsNot Nothing Then lines.Add(Convert.ToString(err))
            File.AppendAllLines(LogFile, lines)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function RunGuarded(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Return WriteLog(subject, body, source, level, commands, err)
    End Function

    Public Shared Function LogEvent(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Return WriteLog(subject, body, source, level, commands, err)
    End Function

    Public Shared Function ReportError(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Return WriteLog(subject, body, source, level, commands, err)
    End Function

    Public Shared Function ReportFailure(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Return WriteLog(subject, body, source, level, commands, err)
    End Function

    Public Shared Function LogFailure(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Return WriteLog(subject, body, source, level, commands, err)
    End Function

    Public Shared Function ShowMessage(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Return WriteLog(subject, body, source, level, commands, err)
    End Function

    Public Shared Function Execute(subject As String, body As String, Optional source As Object = Nothing, Optional level As Object = Nothing, Optional commands As String() = Nothing, Optional err As Object = Nothing) As Boolean
        Return WriteLog(subject, body, source, level, commands, err)
    End Function

    Public Shared Function ExtractBetween(source As String, startText As String, endText As String, Optional startAt As Integer = 1, Optional ignoreCase As Boolean = True, Optional notFound As String = "", Optional withMarkers As Boolean = False) As String
        Dim compare As CompareMethod = If(ignoreCase, CompareMethod.Text, CompareMethod.Binary)
        Dim first As Integer = InStr(Math.Max(1, startAt), source, startText, compare)
        If first = 0 OrElse source = "" Then Return notFound
        first += Len(startText)
        Dim last As Integer = If(endText = "", Len(source) + 1, InStr(first, source, endText, compare))
        If last = 0 Then Return notFound
        Dim result As String = Mid(source, first, last - first)
        Return If(withMarkers, startText & result & endText, result)
    End Function

    Public Shared Function Extract(source As String, startText As String, endText As String, Optional startAt As Integer = 1, Optional ignoreCase As Boolean = True, Optional notFound As String = "", Optional withMarkers As Boolean = False) As String
        Return ExtractBetween(source, startText, endText, startAt, ignoreCase, notFound, withMarkers)
    End Function

    Public Shared Function ExtractText(source As String, startText As String, endText As String, Optional startAt As Integer = 1, Optional ignoreCase As Boolean = True, Optional notFound As String = "", Optional withMarkers As Boolean = False) As String
        Return ExtractBetween(source, startText, endText, startAt, ignoreCase, notFound, withMarkers)
    End Function

    Public Shared Function Transform(source As String, startText As String, endText As String, Optional startAt As Integer = 1, Optional ignoreCase As Boolean = True, Optional notFound As String = "", Optional withMarkers As Boolean = False) As String
        Return ExtractBetween(source, startText, endText, startAt, ignoreCase, notFound, withMarkers)
    End Function

    Public Shared Function Apply(source As String, startText As String, endText As String, Optional startAt As Integer = 1, Optional ignoreCase As Boolean = True, Optional notFound As String = "", Optional withMarkers As Boolean = False) As String
        Return ExtractBetween(source, startText, endText, startAt, ignoreCase, notFound, withMarkers)
    End Function

    Public Shared Function FormatDate(value As Object, pattern As String) As String
        If TypeOf value Is Date Then Return DirectCast(value, Date).ToString(pattern, CultureInfo.InvariantCulture)
        Return Strings.Format(value, pattern)
    End Function

    Public Shared Function FormatDate(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function FormatValue(value As Object) As String
        Return CleanText(Convert.ToString(value))
    End Function

    Public Shared Function Transform(value As Object) As String
        Return CleanText(Convert.ToString(value))
    End Function

    Public Shared Function FormatValue(value As Object, pattern As String) As String
        Return FormatDate(value, pattern)
    End Function

    Public Shared Function Format(value As Object, pattern As String) As String
        Return FormatDate(value, pattern)
    End Function

    Public Shared Function Transform(value As Object, pattern As String) As String
        Return FormatDate(value, pattern)
    End Function

    Public Shared Function Combine(value As Object, pattern As String) As String
        Return FormatDate(value, pattern)
    End Function

    Public Shared Function FormatField(value As Object, pattern As String) As String
        Return FormatDate(value, pattern)
    End Function

    Public Shared Function Apply(value As Object, pattern As String) As String
        Return FormatDate(value, pattern)
    End Function

    Public Shared Function DateFilter(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional leadIn As String = "") As String
        Dim filter As String = AdjustDate(field, startDate, endDate, wholeDays, "")
        Return If(filter = "", "", leadIn & filter)
    End Function

    Public Shared Function AdjustDate(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        If pattern = "" Then pattern = "yyyyMMdd HH:mm:ss"
        Dim parts As New List(Of String)
        If startDate <> Date.MinValue Then parts.Add(field & " >= '" & FormatDate(If(wholeDays, startDate.Date, startDate), pattern) & "'")
        If endDate <> Date.MinValue Then parts.Add(field & If(wholeDays, " < '" & FormatDate(endDate.Date.AddDays(1), pattern), " <= '" & FormatDate(endDate, pattern)) & "'")
        Return String.Join(" AND ", parts)
    End Function

    Public Shared Function BuildPeriodFilter(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function BuildDateRange(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function DateRangeCondition(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function BuildClause(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function BuildFilter(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function FormatRange(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function BuildDateFilter(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function BuildRange(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function DateRangeFilter(field As String, startDate As Date, endDate As Date, Optional wholeDays As Boolean = True, Optional pattern As String = "") As String
        Return AdjustDate(field, startDate, endDate, wholeDays, pattern)
    End Function

    Public Shared Function CleanText(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Public Shared Function ReplaceText(value As String, find As String, replacement As String) As String
        Return Replace(value, find, replacement)
    End Function

    Public Shared Function AreEqual(first As String, second As String) As Boolean
        Return String.Equals(first, second, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Shared Function ToInteger(value As Object) As Integer
        Return CInt(value)
    End Function

    Public Shared Function Describe(value As Object) As String
        Return Convert.ToString(value)
    End Function

    Public Shared Function FormatMessage(value As Object) As String
        Return Convert.ToString(value)
    End Function

    Public Shared Function FormatFolderName(value As Object) As String
        Return Convert.ToString(value).Trim()
    End Function

    Public Shared Function FileExists(path As String) As Boolean
        Return File.Exists(path)
    End Function

    Public Shared Function DirectoryExists(path As String) As Boolean
        Return Directory.Exists(path)
    End Function

    Public Shared Function FolderExists(path As String) As Boolean
        Return Directory.Exists(path)
    End Function

    Public Shared Function IsValid(path As String) As Boolean
        Return Directory.Exists(path)
    End Function

    Public Shared Function IsSet(path As String) As Boolean
        Return File.Exists(path) OrElse Directory.Exists(path)
    End Function

    Public Shared Function CheckPath(path As String) As Boolean
        Return Directory.Exists(IO.Path.GetDirectoryName(path))
    End Function

    Public Shared Function IsLocked(path As String) As Boolean
        If Not File.Exists(path) Then Return False
        Try
            Using File.Open(path, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            End Using
            Return False
        Catch ex As IOException
            Return True
        End Try
    End Function

    Public Shared Sub WriteText(path As String, text As String)
        File.WriteAllText(path, text)
    End Sub

    Public Shared Function WriteFile(data As Byte(), path As String, Optional showErrors As Boolean = False, Optional caption As String = "") As Boolean
        Try
            File.WriteAllBytes(path, data)
            Return True
        Catch ex As Exception
            If showErrors Then MsgBox(ex.Message, MsgBoxStyle.Critical, caption)
            Return False
        End Try
    End Function

    Public Shared Function CopyFolder(source As String, folderName As String, Optional caption As String = "") As Boolean
        Try
            My.Computer.FileSystem.CopyDirectory(source, Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), folderName), True)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, caption)
            Return False
        End Try
    End Function

    Public Shared Function ToValueName(path As String) As String
        Return IO.Path.GetFileName(path)
    End Function

    Public Shared Function GetFileName(path As String) As String
        Return IO.Path.GetFileName(path)
    End Function

    Public Shared Function ExtractName(path As String) As String
        Return IO.Path.GetFileName(path)
    End Function

    Public Shared Function ExtractFileName(path As String) As String
        Return IO.Path.GetFileName(path)
    End Function

    Public Shared Function ExtractPart(path As String) As String
        Return IO.Path.GetFileName(path)
    End Function

    Public Shared Function GetDisplayName(path As String) As String
        Return IO.Path.GetFileName(path)
    End Function

    Public Shared Function GetText(path As String) As String
        Return IO.Path.GetFileName(path)
    End Function

    Public Shared Function GetExtension(path As String) As String
        Return IO.Path.GetExtension(path)
    End Function

    Public Shared Function GetKind(path As String) As String
        Return IO.Path.GetExtension(path)
    End Function

    Public Shared Function GetExtensionPart(path As String) As String
        Return IO.Path.GetExtension(path).TrimStart("."c)
    End Function

    Public Shared Function GetSecondPart(path As String) As String
        Return GetExtensionPart(path)
    End Function

    Public Shared Function GetNamePart(path As String) As String
        Return IO.Path.GetFileNameWithoutExtension(path)
    End Function

    Public Shared Function GetFirstPart(path As String) As String
        Return IO.Path.GetFileNameWithoutExtension(path)
    End Function

    Public Shared Function GetFileTitle(path As String) As String
        Return IO.Path.GetFileNameWithoutExtension(path)
    End Function

    Public Shared Function GetCodePart(path As String) As String
        Return IO.Path.GetFileNameWithoutExtension(path)
    End Function

    Public Shared Function FormatCode(path As String) As String
        Return IO.Path.GetFileNameWithoutExtension(path)
    End Function

    Public Shared Function GetDirectory(path As String) As String
        Return IO.Path.GetDirectoryName(path)
    End Function

    Public Shared Function Process(path As String) As Boolean
        Try
            Global.System.Diagnostics.Process.Start(path)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Sub SendMessage(target As String, text As String)
        File.AppendAllText(target, text & Environment.NewLine)
    End Sub

    Public Shared Sub Broadcast(text As String, category As String)
        Trace.WriteLine(text, category)
    End Sub

    Public Shared Function ToBytes(path As String, Optional showErrors As Boolean = False, Optional caption As String = "") As Byte()
        Try
            Return File.ReadAllBytes(path)
        Catch ex As Exception
            If showErrors Then MsgBox(ex.Message, MsgBoxStyle.Critical, caption)
            Return Nothing
        End Try
    End Function

    Public Shared Function GetFileBytes(path As String, Optional showErrors As Boolean = False, Optional caption As String = "") As Byte()
        Return ToBytes(path, showErrors, caption)
    End Function

    Public Shared Function ReadFileBytes(path As String, Optional showErrors As Boolean = False, Optional caption As String = "") As Byte()
        Return ToBytes(path, showErrors, caption)
    End Function

    Public Shared Function ReadImageBytes(path As String, Optional showErrors As Boolean = False, Optional caption As String = "") As Byte()
        Return ToBytes(path, showErrors, caption)
    End Function

    Public Shared Function ImageToBytes(picture As Object, Optional showErrors As Boolean = False, Optional caption As String = "", Optional imageFormat As Imaging.ImageFormat = Nothing) As Byte()
        Try
            If picture Is Nothing Then Return Nothing
            If TypeOf picture Is String Then Return File.ReadAllBytes(CStr(picture))
            Dim bitmap As Image = If(TryCast(picture, Image), CType(picture.Image, Image))
            Using stream As New MemoryStream()
                bitmap.Save(stream, If(imageFormat, Imaging.ImageFormat.Png))
                Return stream.ToArray()
            End Using
        Catch ex As Exception
            If showErrors Then MsgBox(ex.Message, MsgBoxStyle.Critical, caption)
            Return Nothing
        End Try
    End Function

    Public Shared Function BuildParameter(picture As Object, Optional showErrors As Boolean = False, Optional caption As String = "", Optional imageFormat As Imaging.ImageFormat = Nothing) As Byte()
        Return ImageToBytes(picture, showErrors, caption, imageFormat)
    End Function

    Public Shared Function BytesToImage(data As Byte()) As Image
        If data Is Nothing OrElse data.Length = 0 Then Return Nothing
        Using stream As New MemoryStream(data)
            Return New Bitmap(Image.FromStream(stream))
        End Using
    End Function

    Public Shared Function ToImage(data As Byte()) As Image
        Return BytesToImage(data)
    End Function

    Public Shared Function FromBytes(data As Byte()) As Image
        Return BytesToImage(data)
    End Function

    Public Shared Function ByteArrayToImage(data As Byte()) As Image
        Return BytesToImage(data)
    End Function

    Public Shared Function Apply(data As Byte()) As Image
        Return BytesToImage(data)
    End Function

    Public Shared Function LoadImage(path As String) As Image
        If Not File.Exists(path) Then Return Nothing
        Return BytesToImage(File.ReadAllBytes(path))
    End Function

    Public Shared Function CheckLicense(info As DURU_Helper.YapDenWebServis.Lisans_Bilgileri) As DURU_Helper.YapDenWebServis.lisans_sonuc
        Dim client As New DURU_Helper.LicenseServiceClient(PathHost.CreateBinding(), EndpointAddressFactory.Create(ResourceStrings2.GetString2(768614)))
        Return client.Lisans_Kontrol(info)
    End Function

    Public Shared Sub ShowRecord(form As Form, recordId As String)
        form.Tag = recordId
        form.ShowDialog()
    End Sub
End Class
