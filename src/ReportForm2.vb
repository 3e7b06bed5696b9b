''' <summary>
''' The constructor takes a mode string that becomes the window title and chooses one of two
''' layouts: "Gönderilen Siparişler" gets a date range defaulting to the past 365 days, while
''' "Gönderilecek Siparişler" hides the date controls and ListButton. LoadData builds the query for
''' the current mode, makes ItemsView or DetailView the grid's main view, and binds the result to
''' MainGrid. It runs once from the constructor and again on each ListButton click. Double-clicking
''' a row in either view opens a GridEditForm for that row's id, and printing uses whichever view is
''' active.
''' </summary>
Public NotInheritable Class ReportForm2

    Public Sub New(ByVal e As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.listMode = e
        Me.Text = Me.listMode
        Me.Icon = System.Drawing.Icon.FromHandle(My.Resources.Sonuclar.GetHicon())
        Select Case Me.listMode
            Case "Gönderilen Siparişler"
                ' The start is set 365 days before the moment the form is built, so the first
                ' listing covers the past year.
                Me.StartDate.DateTime = DateAdd(DateInterval.Day, -365, Now)
                Me.EndDate.DateTime = Now
            Case "Gönderilecek Siparişler"
                Me.DateLabel.Visible = False
                Me.StartDate.Visible = False
                Me.EndDate.Visible = False
                Me.ListButton.Visible = False
        End Select
        ' This must come after listMode and the dates are set, since LoadData reads both.
        LoadData()
    End Sub

    Private listMode As String

    Private Sub LoadData()
        Dim table As System.Data.DataTable
        Dim sql As String
        Select Case Me.listMode
            Case "Gönderilen Siparişler"
                ' The date condition uses the pickers' values at call time, so changing them and
                ' clicking ListButton re-filters the list.
                sql = ResourceStrings2.GetString2(472341) & CommandKind.DateRangeCondition(ResourceStrings2.GetString2(20593), Me.StartDate.DateTime, Me.EndDate.DateTime, EmbeddedData.ReadInt32(133016) <> 0, ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(472579)
                Me.MainGrid.MainView = Me.ItemsView
            Case "Gönderilecek Siparişler"
                sql = ResourceStrings2.GetString2(472620)
                Me.MainGrid.MainView = Me.DetailView
        End Select
        table = AppStartup.QueryTable(sql, CType(EmbeddedData.ReadInt32(133028), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(133032))
        Me.MainGrid.DataSource = table
    End Sub

    Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Try
            AccessChecker.PrintGrid(Me.MainGrid.MainView, "")
        Catch ex As System.Exception
            MsgBox(ex.Message, CType(EmbeddedData.ReadInt32(133036), MsgBoxStyle), Nothing)
        End Try
    End Sub

    Private Sub ReportForm2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub ReportForm2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub ItemsView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemsView.DoubleClick
        Dim editForm As GridEditForm
        Dim recordId As Integer
        Try
            ' A missing or non-numeric cell makes CInt throw, and the empty Catch means nothing
            ' opens.
            recordId = CInt(Me.ItemsView.GetFocusedRowCellValue(ResourceStrings2.GetString2(463225)))
            editForm = New GridEditForm(recordId)
            ' Sharing MdiParent opens the edit form in the same MDI container as this report.
            editForm.MdiParent = Me.MdiParent
            editForm.Show()
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub DetailView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailView.DoubleClick
        Dim editForm As GridEditForm
        Dim recordId As Integer
        Try
            recordId = CInt(Me.DetailView.GetFocusedRowCellValue(ResourceStrings2.GetString2(16747)))
            editForm = New GridEditForm(recordId)
            editForm.MdiParent = Me.MdiParent
            editForm.Show()
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub ListButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListButton.Click
        Call LoadData()
    End Sub

End Class
