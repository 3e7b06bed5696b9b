' Sets up a ribbon form that loads a workbook into SpreadsheetControl1 and adds a suffix to the
' window title. The constructor picks one of three paths by comparing id and mode with stored
' values. The first loads a file from the source path as xls or xlsx. The second queries a table
' row for the message, file name, header flag, display name and a stored xlsx layout. The third
' loads nothing. Custom worksheet functions are registered last, whichever path ran.
Imports System.IO
Imports System.Text
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits RibbonForm

    'Wird vom Windows Form-Designer benötigt.
    Private _components As System.ComponentModel.IContainer

#Region " Shared "
    ''' <summary>
    ''' Shared by every instance; each new form overwrites it, and the query below reads it, so the
    ''' most recently constructed form's id is the one used.
    ''' </summary>
    Public Shared CurrentRecordId As Integer

#End Region


#Region " Private "
    Private _message As String
    Private _exportMode As ActionMode
    Private _selectedIndex As Integer
    ''' <summary>
    ''' Keeps the constructor argument unless it is empty, in which case the queried row supplies
    ''' it.
    ''' </summary>
    Private _fileName As String
    Private _includeHeader As Boolean
    Private _displayName As String
    ' The record id the form was opened with (index) is kept in the form's own ProgramName item,
    ' which HandleLoad reads as _GlobalData.ProgramName.
    Private ReadOnly _GlobalData As SpreadsheetRibbonForm = Me
    Private ReadOnly ProgramName As New DevExpress.XtraBars.BarEditItem()
#End Region

#Region " Constructor "
    Public Sub New(ByVal id As Integer, ByVal mode As ActionMode, Optional ByVal index As Integer = 0, Optional ByVal source As String = "", Optional ByVal fileName As String = "", Optional ByVal includeHeader As Boolean = False)
        InitializeComponent()

        CurrentRecordId = id
        _exportMode = mode
        _selectedIndex = index
        ' _GlobalData refers to this same form, so index goes into the form's own ProgramName
        ' item.
        _GlobalData.ProgramName.EditValue = index
        _includeHeader = includeHeader
        _fileName = fileName
        ' Records whether the title already has a suffix, so the fallback at the end doesn't
        ' append a second one.
        Dim titleExtended As Boolean = False

        If id = EmbeddedData.ReadInt32(48324) Then

            If CInt(_exportMode) = EmbeddedData.ReadInt32(48328) Then

                _message = AccessFlags.GetDisplayName(source)
                Me.Text = Me.Text & StringTable.GetString(278960) & _message
                titleExtended = True

                ' The file is read fully into memory first; an extension matching neither branch
                ' leaves the control empty without raising an error.
                Dim fileData As Byte() = AccessFlags.GetFileBytes(source, EmbeddedData.ReadInt32(48332) <> 0, StringTable.GetString(63057))
                Using fileStream As New MemoryStream(fileData)
                    Dim extension As String = AccessFlags.GetExtension(source)

                    If extension = StringTable.GetString(278967) Then
                        SpreadsheetControl1.LoadDocument(fileStream, DocumentFormat.Xls)

                    ElseIf extension = StringTable.GetString(276862) Then
                        SpreadsheetControl1.LoadDocument(fileStream, DocumentFormat.Xlsx)

                    End If
                End Using


            Else
                _message = StringTable.GetString(278976)

            End If
        ElseIf CInt(_exportMode) <> EmbeddedData.ReadInt32(48356) Then
            ' The record id is concatenated onto the query text; every field below is read from a
            ' fixed row index, so an empty result throws.
            Dim table As DataTable = AppStartup.QueryTable(StringTable.GetString(278995) & CurrentRecordId, CType(EmbeddedData.ReadInt32(48364), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(48368))
            _message = CStr(table.Rows(EmbeddedData.ReadInt32(48372))(StringTable.GetString(202108)))

            If _fileName = "" Then
                _fileName = CStr(table.Rows(EmbeddedData.ReadInt32(48384))(StringTable.GetString(279241)))
            End If

            ' Always replaces the includeHeader argument in this branch.
            _includeHeader = CBool(table.Rows(EmbeddedData.ReadInt32(48388))(StringTable.GetString(202187)))

            _displayName = CStr(table.Rows(EmbeddedData.ReadInt32(48392))(StringTable.GetString(202021)))

            Me.Text = Me.Text & StringTable.GetString(278960) & _message
            titleExtended = True
            ' The cell must hold a byte array; a DBNull value makes CType throw.
            Dim layoutData() As Byte = CType(table.Rows(EmbeddedData.ReadInt32(48396))(StringTable.GetString(17442)), Byte())

            Using stream As New MemoryStream(layoutData)
                Dim loaded As Boolean = SpreadsheetControl1.LoadDocument(stream, DocumentFormat.Xlsx)
            End Using


            If CInt(_exportMode) = EmbeddedData.ReadInt32(48404) Then

                ' Adds each entry's value to the combo box and selects the one whose key equals
                ' CurrentKey; if none matches, no value is selected.
                For Each pair As KeyValuePair(Of String, String) In DocumentFormatEnum.AuthCredentials.Entries
                    Dim itemIndex As Integer = DirectCast(BarEditItemSelection.Edit, RepositoryItemComboBox).Items.Add(pair.Value)
                    If pair.Key = DocumentFormatEnum.AuthCredentials.CurrentKey Then
                        BarEditItemSelection.EditValue = pair.Value
                    End If
                Next
            Else
                RibbonPageGroupSelection.Visible = EmbeddedData.ReadInt32(48416) <> 0
            End If
        End If

        ' Registered after any load, so the functions end up on the document currently held by the
        ' control.
        SpreadsheetControl1.Document.CustomFunctions.Add(New TextCustomFunction())
        SpreadsheetControl1.Document.CustomFunctions.Add(New NumberToWordsFunction())

        ' Runs only when a message exists but no suffix was added yet, such as the fixed-message
        ' path, and uses a different separator.
        If _message <> "" AndAlso Not titleExtended Then
            Me.Text = Me.Text & StringTable.GetString(96991) & _message
        End If

    End Sub
#End Region

#Region " Dispose "
    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The catch rethrows unchanged; base disposal runs only after the designer components have
        ' been released.
        Try
            If disposing AndAlso (_components IsNot Nothing) Then
                _components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch ex As Exception
            Throw
        End Try
    End Sub

#End Region

End Class
