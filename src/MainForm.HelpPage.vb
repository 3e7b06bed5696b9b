' Builds the main ribbon page's buttons from a data table and routes their clicks by each button's
' Name, which doubles as its command. LoadData reads the rows, and AddRibbonButton files each
' button into a group matched by caption text, wiring it to OnRibbonItemClick. A reload click
' clears every group before calling LoadData again, so buttons are not duplicated. Other handlers
' open a MainForm3 window or a child form, and failures from child forms are reported through
' ErrorReporter before being rethrown.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.IO

Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadData()
        Try
            ' When the query returns Nothing or no rows, the table from
            ' SiteNoteSync.LoadVideoTable is used instead. Each row's four columns become caption,
            ' group text, item name and tooltip.
            Dim dt As DataTable = AppStartup.QueryTable(StringTable.GetString(22882), CType(EmbeddedData.ReadInt32(3744), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(3748))
            If IsNothing(dt) OrElse dt.Rows.Count = 0 Then

                dt = SiteNoteSync.LoadVideoTable()
            End If
            If IsNothing(dt) = False Then
                For i = 0 To dt.Rows.Count - 1
                    Call AddRibbonButton(RibbonPageMain, dt.Rows(i)(StringTable.GetString(22989)).ToString(), dt.Rows(i)(StringTable.GetString(21270)).ToString(), dt.Rows(i)(StringTable.GetString(23002)).ToString(), dt.Rows(i)(StringTable.GetString(17442)).ToString(), AppResources.videocontent_32x32)
                Next
            End If
        Catch ex As Exception
            ' Errors are only written to the debug output, so the fixed buttons below are still
            ' added after a failed load.
            Debug.WriteLine(ex.ToString())
        End Try
        ' These three buttons share one group text, so they land in a single group regardless of
        ' what the rows created.
        Call AddRibbonButton(RibbonPageMain, StringTable.GetString(5081), StringTable.GetString(16189), Application.StartupPath & StringTable.GetString(21903), StringTable.GetString(23013), AppResources.windows_32x32)
        Call AddRibbonButton(RibbonPageMain, StringTable.GetString(23086), StringTable.GetString(16189), StringTable.GetString(23141), StringTable.GetString(23158), AppResources.refreshpivottable_32x32)

        Call AddRibbonButton(RibbonPageMain, StringTable.GetString(23344), StringTable.GetString(16189), StringTable.GetString(23385), StringTable.GetString(23404), AppResources.send_32x32)
    End Sub

    Private Sub OnRibbonItemClick(sender As Object, e As ItemClickEventArgs)
        Dim item As BarButtonItem = TryCast(e.Item, BarButtonItem)

        Dim itemName As String = item.Name
        ' Dispatch relies on the clicked button's Name. The first two names are exact matches, the
        ' third is a Like pattern, and anything else is passed to Process.Start as a path or
        ' command.
        If itemName = StringTable.GetString(23141) Then
            Dim videos As DataTable = SiteNoteSync.LoadVideoTable()
            ' Groups must be cleared first because AddRibbonButton appends and never removes
            ' existing buttons.
            Call ClearPageGroups(RibbonPageMain)
            Call LoadData()
        ElseIf itemName = StringTable.GetString(23385) Then
            Using settings As New SettingsDialog
                settings.ShowDialog()
            End Using
        ElseIf itemName Like StringTable.GetString(23554) Then
            ' A name matching the pattern is launched through Shell only if it exists as a file;
            ' otherwise the click does nothing.
            If File.Exists(itemName) Then
                Dim h = Shell(itemName, CType(EmbeddedData.ReadInt32(3792), AppWinStyle), EmbeddedData.ReadInt32(3796) <> 0, EmbeddedData.ReadInt32(3800))
            End If
        Else
            Call Process.Start(itemName)
        End If
    End Sub

    Public Sub AddRibbonButton(page As RibbonPage, caption As String, groupText As String, itemName As String, tipText As String, Optional image As System.Drawing.Image = Nothing)
        Dim y_item As BarButtonItem
        Dim y_group As RibbonPageGroup
        Dim ss As Integer
        Dim supertip As SuperToolTip
        Dim titem As ToolTipItem
        Dim br As Boolean
        Dim rpg As RibbonPageGroup
        ' br is reset on every pass, so after the loop it is True only when a group with the same
        ' text was found. The first such group wins.
        For Each rpg In page.Groups
            br = False
            If rpg.Text = groupText Then
                br = True
                y_group = rpg
                Exit For
            End If
        Next
        If br = False Then
            y_group = New RibbonPageGroup()
            y_group.Text = groupText
            ' ss is a local that starts at 0 on every call, so the suffix appended to the new
            ' group's name is computed fresh each time.
            y_group.Name = StringTable.GetString(21332) & ss.ToString
            ss += 1
            page.Groups.Add(y_group)
        End If
        y_item = New BarButtonItem()
        y_item.Caption = caption
        y_item.Name = itemName
        ' Without an image, the button falls back to the table-of-contents icon.
        If IsNothing(image) Then
            y_item.ImageOptions.LargeImage = AppResources.tableofcontent_32x32
        Else
            y_item.ImageOptions.LargeImage = image
        End If
        titem = New ToolTipItem()
        titem.Text = tipText
        supertip = New SuperToolTip()
        supertip.Items.Add(titem)
        y_item.SuperTip = supertip
        y_group.ItemLinks.Add(y_item)
        AddHandler y_item.ItemClick, AddressOf OnRibbonItemClick
    End Sub

    Public Sub ClearPageGroups(page As RibbonPage)
        page.Groups.Clear()
    End Sub

    Private Sub OnPageItemClick(sender As Object, e As ItemClickEventArgs)
        Dim item As BarButtonItem = CType(e.Item, BarButtonItem)
        Dim itemName As String = item.Name
        ' mode is set only for one item name; every other item opens with the enum's default
        ' value.
        Dim mode As MainForm3.AccessMode
        If itemName = StringTable.GetString(14360) Then
            mode = CType(EmbeddedData.ReadInt32(3900), MainForm3.AccessMode)

        End If
        ' A True result from HasAccess ends the handler without opening any window.
        If AccessChecker.HasAccess(ModuleName, item.Name, StringTable.GetString(21453), EmbeddedData.ReadInt32(3904) <> 0) Then
            Return
        End If
        Dim siteForm As New MainForm3(mode, item.Name)
        ' Passing Me makes the main form the owner, and Show does not block.
        siteForm.Show(Me)
        siteForm.Activate()
    End Sub

    ''' <summary>The ribbon's list and report items open their screen as a child window of the main form.</summary>
    Private Sub OpenChildItemClick(Of T As {Form, New})(sender As Object, e As ItemClickEventArgs)
        ' f stays Nothing if the constructor throws, so the error handler may receive Nothing for
        ' the form.
        Dim f As T = Nothing
        Try
            f = New T()
            ZoomLevels.SetMdiParent(f, Me)
            SharedHolder107.Show(f)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, f)
            Throw
        End Try
    End Sub

End Class

''' <summary>
''' Carries a string dictionary of details together with an exception. Both references are stored as
''' given, and the Friend fields let code in the same assembly replace them despite the read-only
''' properties.
''' </summary>
Friend NotInheritable Class ErrorDetailsEventArgs
    Inherits EventArgs

    Friend _parameters As Dictionary(Of String, String)
    Friend _error As System.Exception

    Friend Sub New(details As Dictionary(Of String, String), ex As System.Exception)
        _parameters = details
        _error = ex
    End Sub

    Public ReadOnly Property Parameters As Dictionary(Of String, String)
        Get
            Return _parameters
        End Get
    End Property

    Public ReadOnly Property [Error] As System.Exception
        Get
            Return _error
        End Get
    End Property
End Class
