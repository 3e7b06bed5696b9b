Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents Browser As System.Windows.Forms.WebBrowser
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents PrimaryButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers can touch Browser and the
    ''' controls directly.
    ''' </summary>
    Public WithEvents UpdateTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' RefreshTimer holds Timer2 and PollTimer holds Timer3, the same objects New also stores as
    ''' infoLabel1 and firstSection and as infoLabel2 and secondSection. Stopping or re-timing a
    ''' timer under any of its names affects every other name.
    ''' </summary>
    Public WithEvents RefreshTimer As System.Windows.Forms.Timer
    Public WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents SecondaryButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' In this class, CancelButton and HelpButton name these fields and hide the Form properties of
    ''' the same name.
    ''' </summary>
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HelpButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ApplyButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResetButton As DevExpress.XtraEditors.SimpleButton

    ' The controls under the names InitializeComponent gives them. The declarations
    ' above, in ImportForm2.DetailPanels.vb and in ImportForm2.FilterPanel.Designer.vb name the same controls in the
    ' designer's order; New joins each to its control.
    Public WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' components is declared but not assigned anywhere in this code.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ' Names the code gives the timers: the step timer (ProductForm, stepIndicator), the three whose
    ' intervals the licence check sets, and the same three that ApplyLayout stops.
    Private ProductForm, stepIndicator, infoLabel1, infoLabel2, infoLabel3, firstSection, secondSection, thirdSection As System.Windows.Forms.Timer
    ' Names the code gives the other controls (ImportForm2.BrowserLoad.vb, ImportForm2.SaveAndProcess.vb and ImportForm2.GridAndBrowserHandlers.vb): the browser, the two dock
    ' panels, the note label and memo, the status box, the date range, the history grid's view and
    ' the second grid's view.
    Private MainBrowser, contentControl As System.Windows.Forms.WebBrowser
    Private YönetimDocumentManagerModu, BranchPanel, DökümantasyonDocumentManagerModu, StackPanelDocuments, DocumentsPanel As DevExpress.XtraBars.Docking.DockPanel
    Private noteLabel As DevExpress.XtraEditors.LabelControl
    Private noteMemo As DevExpress.XtraEditors.MemoEdit
    Private serviceStatusEdit As DevExpress.XtraEditors.ButtonEdit
    Private startEdit, endEdit As DevExpress.XtraEditors.DateEdit
    Private gridView, inputEdit As DevExpress.XtraGrid.Views.Grid.GridView
    Private recordUpdated As Boolean
    ''' <summary>
    ''' Parameters returns GridView3, which New also stores as HistoryGridView and gridView, so
    ''' rows, columns and filters changed through any of the three names belong to one view.
    ''' </summary>
    Public ReadOnly Property Parameters As DevExpress.XtraGrid.Views.Grid.GridView
        Get
            Return GridView3
        End Get
    End Property
    ''' <summary>
    ''' Each list is created once, with the form, and the ReadOnly property stops the reference from
    ''' being replaced. Callers can still add, remove and clear items, so anything that keeps a list
    ''' sees later changes to it.
    ''' </summary>
    Public ReadOnly Property Reports As New List(Of PageScraper.Report)
    Public ReadOnly Property ContactList As New List(Of PageScraper.ContactDetails)
    Public ReadOnly Property PendingActions As New List(Of PageScraper.ActionItem)

    ''' <summary>
    ''' Me.New() must be the first statement, and it runs InitializeComponent and all the handler
    ''' wiring. Step, Navigator and ShowNotifications are therefore set on a fully built form whose
    ''' controls and aliases already exist.
    ''' </summary>
    Public Sub New(ByVal status As PageScraper.CellStatus, ByVal document As PageScraper.Document, ByVal notify As Boolean)
        Me.New()
        [Step] = status
        Navigator = document
        ShowNotifications = notify
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Timer1 is the step timer under ProductForm, stepIndicator and UpdateTimer as well. Each
        ' of Timer2, Timer3 and Timer4 gets two names. For example, stopping thirdSection also
        ' stops infoLabel3 and WebBrowserTimer, because all three hold Timer4.
        ProductForm = Timer1
        stepIndicator = Timer1
        infoLabel1 = Timer2
        infoLabel2 = Timer3
        infoLabel3 = Timer4
        firstSection = Timer2
        secondSection = Timer3
        thirdSection = Timer4
        ' These assignments must come after InitializeComponent, because before it Timer1,
        ' WebBrowser1 and the other controls are still Nothing and every alias set from them would
        ' stay Nothing as well.
        Me.Browser = Me.WebBrowser1
        Me.MainPanel = Me.PanelControl1
        Me.StatusLabel = Me.LabelControl1
        Me.ProgressBar = Me.ProgressBarControl1
        Me.PrimaryButton = Me.SimpleButton1
        Me.UpdateTimer = Me.Timer1
        Me.RefreshTimer = Me.Timer2
        Me.PollTimer = Me.Timer3
        Me.SecondaryButton = Me.SimpleButton2
        Me.CancelButton = Me.SimpleButton3
        Me.HelpButton = Me.SimpleButton4
        Me.SaveButton = Me.SimpleButton5
        Me.ApplyButton = Me.SimpleButton6
        Me.ResetButton = Me.SimpleButton7
        Me.RefreshButton = Me.SimpleButton8
        Me.RightHideContainer = Me.AutoHideContainer1
        ' MainGrid is GridControl1. HistoryGrid and DataGrid both hold GridControl3, but
        ' DataGrid's view name RowView points to GridView2 while HistoryGridView points to
        ' GridView3.
        Me.MainGrid = Me.GridControl1
        Me.MainGridView = Me.GridView1
        Me.MemoText = Me.MemoEdit1
        Me.DetailGroup = Me.GroupControl1
        Me.LeftHideContainer = Me.AutoHideContainer2
        Me.DetailDockPanel = Me.DockPanel1
        Me.DetailDockContainer = Me.DockPanel1_Container
        Me.ExitButton = Me.SimpleButton9
        Me.HistoryGrid = Me.GridControl3
        Me.HistoryGridView = Me.GridView3
        Me.HistoryColumn1 = Me.GridColumn1
        Me.HistoryColumn2 = Me.GridColumn2
        Me.HistoryColumn3 = Me.GridColumn3
        Me.HistoryColumn4 = Me.GridColumn4
        Me.HistoryColumn5 = Me.GridColumn5
        Me.DetailMemoEditor = Me.RepositoryItem1
        Me.HistoryGroup = Me.GroupControl3
        Me.PrintHistoryButton = Me.SimpleButton17
        Me.WebBrowserTimer = Me.Timer4
        Me.SplashManager = Me.SplashScreenManager1
        Me.DockingController = Me.DockManager1
        Me.SidePanel = Me.DockPanel2
        Me.PanelContainer = Me.DockPanel2_Container
        Me.SearchButton = Me.SimpleButton10
        Me.RefreshTimer2 = Me.Timer5
        Me.ExportButton = Me.SimpleButton11
        Me.PrintButton = Me.SimpleButton12
        Me.ClearButton = Me.SimpleButton13
        Me.CloseButton = Me.SimpleButton14
        Me.HelpButton2 = Me.SimpleButton15
        Me.FilterGroup = Me.GroupControl2
        Me.ResetButton2 = Me.SimpleButton16
        Me.StatusLabel2 = Me.LabelControl2
        Me.FromDateEdit = Me.DateEdit1
        Me.ToDateEdit = Me.DateEdit2
        Me.DataGrid = Me.GridControl3
        Me.RowView = Me.GridView2
        Me.TotalLabel = Me.LabelControl3
        Me.FolderPicker = Me.ButtonEdit1
        ' MainBrowser and contentControl hold WebBrowser1, the same control as Browser. Navigation
        ' started under any of these names raises the Navigating, Navigated and DocumentCompleted
        ' handlers wired below.
        Me.MainBrowser = Me.WebBrowser1
        Me.contentControl = Me.WebBrowser1
        ' DockPanel1 appears under three names: YönetimDocumentManagerModu, BranchPanel and
        ' DetailDockPanel. DockPanel2 appears under four: the next three and SidePanel. Hiding or
        ' docking either panel under one name changes it under all of its names.
        Me.YönetimDocumentManagerModu = Me.DockPanel1
        Me.BranchPanel = Me.DockPanel1
        Me.DökümantasyonDocumentManagerModu = Me.DockPanel2
        Me.StackPanelDocuments = Me.DockPanel2
        Me.DocumentsPanel = Me.DockPanel2
        ' noteLabel is LabelControl1, the same label as StatusLabel, so text set as a note
        ' replaces the status text, and the reverse is also true.
        Me.noteLabel = Me.LabelControl1
        Me.noteMemo = Me.MemoEdit1
        ' serviceStatusEdit and FolderPicker are both ButtonEdit1, whose EditValueChanged and
        ' ButtonPressed events are wired to HandleStatusToggle and OnButtonPressed at the end of
        ' New.
        Me.serviceStatusEdit = Me.ButtonEdit1
        Me.startEdit = Me.DateEdit1
        Me.endEdit = Me.DateEdit2
        Me.gridView = Me.GridView3
        Me.inputEdit = Me.GridView2
        ' Each AddHandler here runs once for every form built, because the parameterized overload
        ' reaches this constructor exactly once. Both FormClosing and Closing are subscribed, so a
        ' close request runs HandleFormClosing and OnFormClosing.
        AddHandler Load, AddressOf OnFormLoad
        AddHandler Shown, AddressOf OnShown
        AddHandler Resize, AddressOf OnResize
        AddHandler FormClosing, AddressOf HandleFormClosing
        AddHandler Closing, AddressOf OnFormClosing
        AddHandler WebBrowser1.DocumentCompleted, AddressOf OnDocumentCompleted
        AddHandler WebBrowser1.Navigated, AddressOf OnBrowserNavigated
        AddHandler WebBrowser1.Navigating, AddressOf OnBrowserNavigating
        ' Timer1 ticks go to OnTimerTick whichever alias started the timer. Because it is a
        ' Windows Forms timer, the handler runs on the UI thread.
        AddHandler Timer1.Tick, AddressOf OnTimerTick
        AddHandler ButtonEdit1.EditValueChanged, AddressOf HandleStatusToggle
        AddHandler ButtonEdit1.ButtonPressed, AddressOf OnButtonPressed
    End Sub

    ' The step timer under the names PageScraper and OnTimerTick give it: each step change stops
    ' it, sets Step and starts it again with the step's interval.
    Public ReadOnly Property NextButton As System.Windows.Forms.Timer
        Get
            Return Timer1
        End Get
    End Property

    Public ReadOnly Property ImportButton As System.Windows.Forms.Timer
        Get
            Return Timer1
        End Get
    End Property

    Public ReadOnly Property StatusControl As System.Windows.Forms.Timer
        Get
            Return Timer1
        End Get
    End Property

    Public ReadOnly Property Indicator As System.Windows.Forms.Timer
        Get
            Return Timer1
        End Get
    End Property

    ''' <summary>
    ''' Close raises FormClosing and Closing, which run HandleFormClosing and OnFormClosing. If
    ''' either handler sets Cancel, the form stays open and the step does not finish.
    ''' </summary>
    Private Sub FinishStep()
        Close()
    End Sub

    Private Sub UpdateView(ByVal value As Integer)
        Throw New NotSupportedException("ImportForm2.UpdateView: what the status change updates with this value is not part of the program's source.")
    End Sub
End Class
