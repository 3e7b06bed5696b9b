Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers can touch WebBrowser1 and the
    ''' controls directly.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton

    Private components As System.ComponentModel.IContainer
    ' Names the code gives the timers: the step timer (ProductForm, stepIndicator), the three whose
    ' intervals the licence check sets, and the same three that ApplyLayout stops.
    Private ProductForm, stepIndicator, infoLabel1, infoLabel2, infoLabel3, firstSection, secondSection, thirdSection As System.Windows.Forms.Timer
    Private recordUpdated As Boolean
    Public ReadOnly Property Parameters As DevExpress.XtraGrid.Views.Grid.GridView
        Get
            Return GridView3
        End Get
    End Property
    Public ReadOnly Property Reports As New List(Of PageScraper.Report)
    Public ReadOnly Property ContactList As New List(Of PageScraper.ContactDetails)
    Public ReadOnly Property PendingActions As New List(Of PageScraper.ActionItem)

    Public Sub New(ByVal status As PageScraper.CellStatus, ByVal document As PageScraper.Document, ByVal notify As Boolean)
        Me.New()
        [Step] = status
        Navigator = document
        ShowNotifications = notify
    End Sub

    Public Sub New()
        InitializeComponent()
        ProductForm = Timer1
        stepIndicator = Timer1
        infoLabel1 = Timer2
        infoLabel2 = Timer3
        infoLabel3 = Timer4
        firstSection = Timer2
        secondSection = Timer3
        thirdSection = Timer4
        AddHandler Load, AddressOf OnFormLoad
        AddHandler Shown, AddressOf OnShown
        AddHandler Resize, AddressOf OnResize
        AddHandler FormClosing, AddressOf HandleFormClosing
        AddHandler Closing, AddressOf OnFormClosing
        AddHandler WebBrowser1.DocumentCompleted, AddressOf OnDocumentCompleted
        AddHandler WebBrowser1.Navigated, AddressOf OnBrowserNavigated
        AddHandler WebBrowser1.Navigating, AddressOf OnBrowserNavigating
        AddHandler Timer1.Tick, AddressOf OnTimerTick
        AddHandler ButtonEdit1.EditValueChanged, AddressOf HandleStatusToggle
        AddHandler ButtonEdit1.ButtonPressed, AddressOf OnButtonPressed
        AddHandler GridView3.FocusedRowChanged, AddressOf OnSelectionChanged
        AddHandler DockManager1.VisibilityChanged, AddressOf OnPanelChanged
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

    Private Sub FinishStep()
        Close()
    End Sub

    Private Sub UpdateView(ByVal value As Integer)
        Throw New NotSupportedException("ImportForm2.UpdateView: what the status change updates with this value is not part of the program's source.")
    End Sub
End Class
