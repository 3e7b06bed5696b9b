''' <summary>
''' Shows a DataTable in a grid and sends each row to AppStartup.ExecuteCommand, either when the
''' user saves or automatically during Load. The constructor only stores the table and name, and
''' Load binds the grid, sets the visibility of three columns and adds two format rules. SaveRecords
''' then walks the grid rows, builds a string array per row, calls ExecuteCommand, and marks a flag
''' column on the row. When it finishes, it puts a text derived from the table name on
''' NotifierContext.Current and closes the form. Closing runs AccessChecker.ProcessLayout on the
''' grid when the credential state matches a stored value.
''' </summary>
Public NotInheritable Class RecordsForm
    ''' <summary>
    ''' Held until Load binds it to GridControl.
    ''' </summary>
    Private _Data As DataTable
    ''' <summary>
    ''' Used only at the end of SaveRecords to build the notifier text.
    ''' </summary>
    Private _tableName As String

    ''' <summary>
    ''' The table is bound to the grid; TableName later heads the text shown on
    ''' NotifierContext.Current.
    ''' </summary>
    Public Sub New(ByVal table As DataTable, TableName As String)


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Data = table
        _tableName = TableName

    End Sub

    Private Sub RecordsForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    End Sub


    Private Sub RecordsForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' IsActive is turned into 1 or 0 and compared with a stored integer, so the layout call
        ' runs for only one of the two credential states.
        If If(ExportContext.AuthCredentials.IsActive, 1, 0) = EmbeddedData.ReadInt32(132160) Then
            Dim LayoutSaved As Boolean = AccessChecker.ProcessLayout(GridView, Me.Name, EmbeddedData.ReadInt32(132164) <> 0, EmbeddedData.ReadInt32(132168) <> 0)
        End If
    End Sub

    Private Sub RecordsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RuleColor As System.Drawing.Color

        ' The column lookups by name below need the grid to show the bound table's columns, so the
        ' binding comes first.
        GridControl.DataSource = _Data
        ' GetFlag is called once per column, so each of the three columns takes its own call's
        ' result.
        GridView.Columns(ResourceStrings2.GetString2(471225)).Visible = PhotoHolder046.GetFlag()
        GridView.Columns(ResourceStrings2.GetString2(471234)).Visible = PhotoHolder046.GetFlag()
        GridView.Columns(ResourceStrings2.GetString2(471243)).Visible = PhotoHolder046.GetFlag()
        AccessChecker.AddFormatRule(GridView, ResourceStrings2.GetString2(29049), EmbeddedData.ReadInt32(132172) <> 0, ResourceStrings2.GetString2(471503), ResourceStrings2.GetString2(471520), EmbeddedData.ReadInt32(132176) <> 0, EmbeddedData.ReadInt32(132180) <> 0, RuleColor)
        AccessChecker.AddFormatRule(GridView, ResourceStrings2.GetString2(29049), EmbeddedData.ReadInt32(132184) <> 0, ResourceStrings2.GetString2(471533), ResourceStrings2.GetString2(471550), EmbeddedData.ReadInt32(132188) <> 0, EmbeddedData.ReadInt32(132192) <> 0, RuleColor)
        ' With active credentials, the form shows itself and saves at once. SaveRecords ends by
        ' closing the form, unless its confirmation step exits early.
        If ExportContext.AuthCredentials.IsActive Then
            Me.Show()
            SaveRecords(EmbeddedData.ReadInt32(132196) <> 0)
        Else
            ' Receives the same grid and form name as the call in FormClosing, with flags read
            ' from different stored offsets.
            AccessChecker.ProcessLayout(GridView, Me.Name, EmbeddedData.ReadInt32(132200) <> 0, EmbeddedData.ReadInt32(132204) <> 0)
        End If
    End Sub

    Private Sub RecordsForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    End Sub

    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        SaveRecords(EmbeddedData.ReadInt32(132388) <> 0)
    End Sub

    Private Sub CancelButton_Click(sender As System.Object, e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the grid's print preview; no data is reloaded.
    ''' </summary>
    Private Sub RefreshButton_Click(sender As System.Object, e As System.EventArgs) Handles RefreshButton.Click
        GridView.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' IsAutomatic defaults to False, which is the path SaveButton passes as a stored flag and Load
    ''' passes for automatic runs.
    ''' </summary>
    Private Sub SaveRecords(Optional IsAutomatic As Boolean = False)
        Dim RaporYapisi As String
        Dim DataColumns() As String
        Dim RowIndex As Integer
        Dim ExecResult As Integer

        ' The confirmation is shown only when IsAutomatic matches a stored value. A matching
        ' MsgBox answer jumps to Cik, which skips the loop, DialogResult and Close, so the form
        ' stays open.
        If If(IsAutomatic, 1, 0) = EmbeddedData.ReadInt32(132208) Then
            If MsgBox(ResourceStrings2.GetString2(471563), CType(EmbeddedData.ReadInt32(132212), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(132216) Then
                GoTo Cik
            End If
        End If

        ' The array size and every index used below come from stored values. Each index must stay
        ' below this length, or the assignment throws.
        DataColumns = New String(EmbeddedData.ReadInt32(132220) - 1) {}
        ProgressBar.Visible = EmbeddedData.ReadInt32(132224) <> 0
        ProgressBar.Properties.Maximum = GridView.RowCount - EmbeddedData.ReadInt32(132228)

        For RowIndex = EmbeddedData.ReadInt32(132232) To GridView.RowCount - EmbeddedData.ReadInt32(132236) Step EmbeddedData.ReadInt32(132356)
            ProgressBar.EditValue = RowIndex
            ' Depending on this flag cell, either three cells are copied into the array, or one is
            ' copied and two are blanked.
            If GridView.GetRowCellValue(RowIndex, ResourceStrings2.GetString2(471180)) = (EmbeddedData.ReadInt32(132240) <> 0) Then
                ' Repaints the form so the progress value set above becomes visible during the
                ' loop.
                Me.Refresh()
                DataColumns(EmbeddedData.ReadInt32(132248)) = Convert.ToString(GridView.GetRowCellValue(RowIndex, ResourceStrings2.GetString2(471225)))
                DataColumns(EmbeddedData.ReadInt32(132252)) = Convert.ToString(GridView.GetRowCellValue(RowIndex, ResourceStrings2.GetString2(471234)))
                DataColumns(EmbeddedData.ReadInt32(132256)) = Convert.ToString(GridView.GetRowCellValue(RowIndex, ResourceStrings2.GetString2(471243)))
            Else
                DataColumns(EmbeddedData.ReadInt32(132260)) = Convert.ToString(GridView.GetRowCellValue(RowIndex, ResourceStrings2.GetString2(471225)))
                DataColumns(EmbeddedData.ReadInt32(132264)) = ""
                DataColumns(EmbeddedData.ReadInt32(132268)) = ""
            End If

            ' Builds one string from a prefix, a cleaned cell, a value picked by the same flag
            ' test, and the three array entries. Each nested If turns an entry's emptiness into 0
            ' or 1 and checks it twice against stored values to decide whether a separator is
            ' added.
            DataColumns(EmbeddedData.ReadInt32(132272)) = CStr(ResourceStrings2.GetString2(471697) &
                Replace(GridView.GetRowCellValue(RowIndex, ResourceStrings2.GetString2(471300)).ToString(), ResourceStrings2.GetString2(35428), "") &
                ResourceStrings2.GetString2(471845) &
                IIf(GridView.GetRowCellValue(RowIndex, ResourceStrings2.GetString2(471180)) = (EmbeddedData.ReadInt32(132276) <> 0), ResourceStrings2.GetString2(21258), ResourceStrings2.GetString2(21255)) &
                ResourceStrings2.GetString2(471852) &
                Replace(DataColumns(EmbeddedData.ReadInt32(132284)), ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(471861)) &
                IIf(If(If(DataColumns(EmbeddedData.ReadInt32(132288)) = "", 0, 1) = EmbeddedData.ReadInt32(132296), 1, 0) = EmbeddedData.ReadInt32(132300), ResourceStrings2.GetString2(471864), "") &
                Replace(DataColumns(EmbeddedData.ReadInt32(132304)), ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(471861)) &
                IIf(If(If(DataColumns(EmbeddedData.ReadInt32(132308)) = "", 0, 1) = EmbeddedData.ReadInt32(132316), 1, 0) = EmbeddedData.ReadInt32(132320), ResourceStrings2.GetString2(471864), "") &
                Replace(DataColumns(EmbeddedData.ReadInt32(132324)), ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(471861)) &
                ResourceStrings2.GetString2(18070))

            ' The label passed here ends with the row number, so row 3 gets the prefix followed by
            ' "3".
            ExecResult = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(132328), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(132332), "", Nothing, ResourceStrings2.GetString2(105674) & RowIndex, DataColumns)
            ' A result below the stored threshold only shows a message; the loop continues with
            ' the next row.
            If ExecResult < EmbeddedData.ReadInt32(132336) Then
                MsgBox(ResourceStrings2.GetString2(471869) & (CDbl(ResourceStrings2.GetString2(20604)) + EmbeddedData.ReadDouble(132340)), CType(EmbeddedData.ReadInt32(132348), MsgBoxStyle), SessionSettings.Value)
            End If
            ' The flag column is written whether or not the command succeeded.
            GridView.SetRowCellValue(RowIndex, ResourceStrings2.GetString2(471180), EmbeddedData.ReadInt32(132352) <> 0)
        Next

        If If(IsAutomatic, 1, 0) = EmbeddedData.ReadInt32(132360) Then MsgBox(ResourceStrings2.GetString2(472087), CType(EmbeddedData.ReadInt32(132364), MsgBoxStyle), SessionSettings.Value)

        RaporYapisi = (_tableName & ResourceStrings2.GetString2(463827)).Trim()
        ' The text is cut from a stored start, and its length is capped at a stored limit when the
        ' name is longer. Start plus the chosen length must not exceed the string length, or
        ' Substring throws.
        If If(IsNothing(NotifierContext.Current), 1, 0) = EmbeddedData.ReadInt32(132368) Then NotifierContext.Current.Text = RaporYapisi.Trim().Substring(EmbeddedData.ReadInt32(132372), CInt(IIf(RaporYapisi.Length > EmbeddedData.ReadInt32(132376), EmbeddedData.ReadInt32(132380), RaporYapisi.Length)))

        ' DialogResult is set before Close so a caller that shows this form modally can read the
        ' outcome.
        Me.DialogResult = CType(EmbeddedData.ReadInt32(132384), System.Windows.Forms.DialogResult)
        Me.Close()
' Target of the early exit above; nothing follows, so the method simply returns.
Cik:
    End Sub

End Class
