Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraVerticalGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer


    Friend WithEvents _vGridProgressInfo As VGridControl
    Friend WithEvents _categoryStructure As DevExpress.XtraVerticalGrid.Rows.CategoryRow

    Friend WithEvents _rowAdministration As DevExpress.XtraVerticalGrid.Rows.EditorRow


    Friend WithEvents _rowBuildingOwner As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPermitDate As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowAddress As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPap As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowArea As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowYdk As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _categoryLevel As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents _rowLevel1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowLevel2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowLevel3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowLevel4 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowTotal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _categoryCost As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents _rowItem1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPreviousLevel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem3a As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem3b As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem4 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem5 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem6 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem7 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _categoryDeduction As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents _rowItem8 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem9 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem10 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem11 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem12 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem13 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem14a As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem14b As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem14c As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem14d As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItem14e As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowItemF As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _multiEditorProps1 As DevExpress.XtraVerticalGrid.Rows.MultiEditorRowProperties
    Friend WithEvents _multiEditorProps2 As DevExpress.XtraVerticalGrid.Rows.MultiEditorRowProperties
    Friend WithEvents _dockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents _dockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanel2Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents _dockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanel1Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents _vGridDates As VGridControl
    Friend WithEvents _rowTraining As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPermit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowContract As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowShellConstruction As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowSiteHandover As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowEarthwork As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowFoundation As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowGroundFloor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowBasement As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowSubcontractor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowFloor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowRoof As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowWaterInstall As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowHeatingInstall As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowSewerage As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowMechanical As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowElectrical As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowTermination As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowWorkEnd As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowOccupancy As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowYdsUpdate As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPermitRejected As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowProgressCancel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _gridFiles As GridControl
    Friend WithEvents _gridViewFiles As GridView
    Friend WithEvents _fileColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _fileColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _fileColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _memoNotes As MemoEdit
    Friend WithEvents _groupMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _buttonClose As SimpleButton
    Friend WithEvents _buttonSave As SimpleButton
    Friend WithEvents _textInvoiceNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _dateCollection As DateEdit
    Friend WithEvents _dateLevelApproval As DateEdit
    Friend WithEvents _dateMunicipalityIssue As DateEdit
    Friend WithEvents _labelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _textCollectionAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _dateInvoice As DateEdit
    Friend WithEvents _labelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _rowLevel5 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowLevel6 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _gridOtherDeductions As GridControl
    Friend WithEvents _gridViewOther As GridView
    Friend WithEvents _gridDeductions As GridControl
    Friend WithEvents _gridViewDeductions As GridView
    Friend WithEvents _columnDeduction71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnAccountDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnAccountDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnFile13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _vGridExtraInfo As VGridControl
    Friend WithEvents _repositoryText As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _repositoryCombo As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents _repositoryDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents _repositoryCheck As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents _repositoryNote As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _categoryDeductionDetail As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents _rowDeductionNo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowDeductionDate As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowBuildingNo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _buttonNewTask As SimpleButton
    Friend WithEvents _accordionMain As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents _accordionContainer1 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents _accordionContainer2 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents _accordionContainer3 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents _accordionElementTasks As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _accordionElementDeductions As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _accordionElementLabCari As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _accordionContainer4 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents _accordionElementCollection As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _accordionElementDates As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _accordionElementCreateDoc As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _accordionElementExtraInfo As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _accordionContainer5 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents _accordionContainer6 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents _accordionContainer7 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents _gridTasks As GridControl
    Friend WithEvents _gridViewTasks As GridView
    Friend WithEvents _columnTask42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnTask101 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnTask102 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnTask104 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnTask105 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnTask106 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _columnTask43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _groupTasks As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _contextMenuMain As ContextMenuStrip
    Friend WithEvents _menuCreateDoc As ToolStripMenuItem
    Friend WithEvents _menuTasks As ToolStripMenuItem
    Friend WithEvents _menuDeductions As ToolStripMenuItem
    Friend WithEvents _menuLabCariMovements As ToolStripMenuItem
    Friend WithEvents _menuBuildingDates As ToolStripMenuItem
    Friend WithEvents _menuUserCredentials As ToolStripMenuItem
    Friend WithEvents _categoryInvoice As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents _rowInvoiceBase As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowInvoiceVat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowInvoiceTotal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowWithholdingContractor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowWithholding As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowWithholdingVat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _categoryPayment As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents _rowLabInvoiceTotal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPayableVatIncl As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPayableVatExcl As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowPayableLabDeduction As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _rowInvoiceSubtotal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _labelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _repositoryNumeric As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _repositoryPercent As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _repositoryDigits As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _dateMunicipalityApproval As DateEdit
    Friend WithEvents _labelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _repositoryTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _columnFile1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _itemButtonEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents _buttonPrintInvoice As SimpleButton
    Friend WithEvents _idRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _dateMalmudurluk As DateEdit
    Friend WithEvents _infoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _itemNineRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _repositoryWithholding As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _buttonUydsOpen As SimpleButton
    Friend WithEvents _discountPercentRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _mainRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _hiddenItemRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents _buttonShowTask As SimpleButton
    Friend WithEvents _buttonCreateTask As SimpleButton
    Private _ownerId As Integer
    Private _activeIndex As Integer
    Private _recordId As Integer
    Private GorevOlustur, MainRibbon, LinkedGrid, ProgressInfoGrid, DatesGrid, ExtraInfoGrid As VGridControl
    Private codeEdit, textEdit1, textEdit2, Edit1, Edit8 As DevExpress.XtraEditors.TextEdit
    Private valueEdit, amountEdit1, amountEdit2, amountEdit3, amountEdit4, amountEdit5, Edit2, Edit3, Edit4, Edit5, Edit6, Edit7 As DateEdit
    Private CloseItem, ActionItem1, PaymentEdit, PaymentCheck, AddButton, EditButton, NewTaskButton As SimpleButton
    Private UserInfoItem, AmountEdit As DevExpress.XtraBars.Docking.DockPanel
    Private EditPanel, MainGroup As Control
    Private MenuBar, MainContextMenu As ContextMenuStrip
    Private RecordsView, DocumentsView, SourceEdit, SubGrid, SummaryView, DeductionsView, TasksView As GridView
    Private DeductionsGrid, TasksGrid, OtherDeductionsGrid As GridControl
    Private TasksElement, DeductionsElement, DatesElement, LabCariElement, ExtraInfoElement As DevExpress.XtraBars.Navigation.AccordionControlElement
    Private ProgressTotalRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Private GridTextRepository, GridNoteRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Private GridCheckRepository As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Private GridComboRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Private GridDateRepository As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit

    Private Function NewGrid(ByRef view As GridView) As GridControl
        Dim grid As New GridControl() With {.Dock = DockStyle.Fill}
        view = New GridView()
        grid.MainView = view
        Return grid
    End Function

    Private Function NewElement(ByRef container As DevExpress.XtraBars.Navigation.AccordionContentContainer, name As String, content As Control) As DevExpress.XtraBars.Navigation.AccordionControlElement
        container = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        container.Controls.Add(content)
        Return New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = name, .Text = name, .ContentContainer = container}
    End Function

    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me._vGridProgressInfo = New VGridControl() With {.Dock = DockStyle.Fill}
        Me._rowTotal = New DevExpress.XtraVerticalGrid.Rows.EditorRow() With {.Name = "_rowTotal"}
        Me._idRow = New DevExpress.XtraVerticalGrid.Rows.EditorRow() With {.Name = "_idRow"}
        Me._vGridProgressInfo.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me._idRow, Me._rowTotal})
        Me._groupMain = New DevExpress.XtraEditors.GroupControl() With {.Dock = DockStyle.Top, .Height = 120}
        Me._textInvoiceNo = New DevExpress.XtraEditors.TextEdit()
        Me._dateInvoice = New DateEdit()
        Me._dateCollection = New DateEdit()
        Me._dateLevelApproval = New DateEdit()
        Me._dateMunicipalityIssue = New DateEdit()
        Me._dateMunicipalityApproval = New DateEdit()
        Me._dateMalmudurluk = New DateEdit()
        Me._textCollectionAmount = New DevExpress.XtraEditors.TextEdit()
        Me._memoNotes = New MemoEdit()
        Me._buttonSave = New SimpleButton() With {.Text = "_buttonSave"}
        Me._buttonClose = New SimpleButton() With {.Text = "_buttonClose"}
        Me._buttonPrintInvoice = New SimpleButton() With {.Text = "_buttonPrintInvoice"}
        Me._buttonUydsOpen = New SimpleButton() With {.Text = "_buttonUydsOpen"}
        Me._buttonCreateTask = New SimpleButton() With {.Text = "_buttonCreateTask"}
        Me._buttonShowTask = New SimpleButton() With {.Text = "_buttonShowTask"}
        Dim flow As New FlowLayoutPanel() With {.Dock = DockStyle.Fill}
        flow.Controls.AddRange(New Control() {Me._textInvoiceNo, Me._dateInvoice, Me._dateCollection, Me._dateLevelApproval, Me._dateMunicipalityIssue, Me._dateMunicipalityApproval, Me._dateMalmudurluk, Me._textCollectionAmount, Me._memoNotes, Me._buttonSave, Me._buttonClose, Me._buttonPrintInvoice, Me._buttonUydsOpen, Me._buttonCreateTask, Me._buttonShowTask})
        Me._groupMain.Controls.Add(flow)
        Me.DetailGrid = Me.NewGrid(Me.DetailGridView)
        Me._columnFile1 = New DevExpress.XtraGrid.Columns.GridColumn() With {.Name = "_columnFile1", .Visible = True}
        Me._itemButtonEdit = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me._columnFile1.ColumnEdit = Me._itemButtonEdit
        Me.DetailGrid.RepositoryItems.Add(Me._itemButtonEdit)
        Me.DetailGridView.Columns.Add(Me._columnFile1)
        Me._gridTasks = Me.NewGrid(Me._gridViewTasks)
        Me._gridDeductions = Me.NewGrid(Me._gridViewDeductions)
        Me._gridOtherDeductions = Me.NewGrid(Me._gridViewOther)
        Me._gridFiles = Me.NewGrid(Me._gridViewFiles)
        Me._vGridDates = New VGridControl() With {.Dock = DockStyle.Fill}
        Me._vGridExtraInfo = New VGridControl() With {.Dock = DockStyle.Fill}
        Me._repositoryText = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me._repositoryCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me._repositoryCombo = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me._repositoryNote = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me._repositoryDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me._vGridExtraInfo.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me._repositoryText, Me._repositoryCheck, Me._repositoryCombo, Me._repositoryNote, Me._repositoryDate})
        Me._buttonNewTask = New SimpleButton() With {.Text = "_buttonNewTask", .Dock = DockStyle.Top}
        Me.RefreshButton = New SimpleButton() With {.Text = "RefreshButton", .Dock = DockStyle.Top}
        Me._accordionMain = New DevExpress.XtraBars.Navigation.AccordionControl() With {.Dock = DockStyle.Fill}
        Me._accordionElementTasks = Me.NewElement(Me._accordionContainer1, "_accordionElementTasks", Me._gridTasks)
        Me._accordionContainer1.Controls.Add(Me._buttonNewTask)
        Me._accordionElementDeductions = Me.NewElement(Me._accordionContainer2, "_accordionElementDeductions", Me._gridDeductions)
        Me._accordionElementLabCari = Me.NewElement(Me._accordionContainer3, "_accordionElementLabCari", Me._gridOtherDeductions)
        Me._accordionContainer3.Controls.Add(Me.RefreshButton)
        Me._accordionElementDates = Me.NewElement(Me._accordionContainer4, "_accordionElementDates", Me._vGridDates)
        Me._accordionElementExtraInfo = Me.NewElement(Me._accordionContainer5, "_accordionElementExtraInfo", Me._vGridExtraInfo)
        Me._accordionElementCreateDoc = Me.NewElement(Me._accordionContainer6, "_accordionElementCreateDoc", Me._gridFiles)
        Me._accordionMain.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me._accordionElementTasks, Me._accordionElementDeductions, Me._accordionElementLabCari, Me._accordionElementDates, Me._accordionElementExtraInfo, Me._accordionElementCreateDoc})
        Me._dockManager = New DevExpress.XtraBars.Docking.DockManager(Me._components) With {.Form = Me}
        Me._dockPanel1 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "_dockPanel1", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right, .Width = 350}
        Me._dockPanel1.Controls.Add(Me._accordionMain)
        Me._dockManager.RootPanels.Add(Me._dockPanel1)
        Me._contextMenuMain = New ContextMenuStrip(Me._components)
        Me._menuCreateDoc = New ToolStripMenuItem("_menuCreateDoc")
        Me._menuTasks = New ToolStripMenuItem("_menuTasks")
        Me._menuDeductions = New ToolStripMenuItem("_menuDeductions")
        Me._menuLabCariMovements = New ToolStripMenuItem("_menuLabCariMovements")
        Me._menuBuildingDates = New ToolStripMenuItem("_menuBuildingDates")
        Me._menuUserCredentials = New ToolStripMenuItem("_menuUserCredentials")
        Me._contextMenuMain.Items.AddRange(New ToolStripItem() {Me._menuCreateDoc, Me._menuTasks, Me._menuDeductions, Me._menuLabCariMovements, Me._menuBuildingDates, Me._menuUserCredentials})
        Me.MainGrid = Me._vGridProgressInfo
        Me.GorevOlustur = Me._vGridProgressInfo
        Me.MainRibbon = Me._vGridProgressInfo
        Me.ProgressInfoGrid = Me._vGridProgressInfo
        Me.ProgressTotalRow = Me._rowTotal
        Me.LinkedGrid = Me._vGridDates
        Me.DatesGrid = Me._vGridDates
        Me.ExtraInfoGrid = Me._vGridExtraInfo
        Me.GridTextRepository = Me._repositoryText
        Me.GridCheckRepository = Me._repositoryCheck
        Me.GridComboRepository = Me._repositoryCombo
        Me.GridNoteRepository = Me._repositoryNote
        Me.GridDateRepository = Me._repositoryDate
        Me.codeEdit = Me._textInvoiceNo
        Me.Edit1 = Me._textInvoiceNo
        Me.valueEdit = Me._dateInvoice
        Me.Edit2 = Me._dateInvoice
        Me.amountEdit1 = Me._dateCollection
        Me.Edit3 = Me._dateCollection
        Me.amountEdit2 = Me._dateLevelApproval
        Me.Edit4 = Me._dateLevelApproval
        Me.amountEdit3 = Me._dateMunicipalityIssue
        Me.Edit5 = Me._dateMunicipalityIssue
        Me.amountEdit4 = Me._dateMunicipalityApproval
        Me.Edit6 = Me._dateMunicipalityApproval
        Me.amountEdit5 = Me._dateMalmudurluk
        Me.Edit7 = Me._dateMalmudurluk
        Me.DueDateEdit2 = Me._dateMalmudurluk
        Me.textEdit1 = Me._textCollectionAmount
        Me.Edit8 = Me._textCollectionAmount
        Me.textEdit2 = Me._memoNotes
        Me.CloseItem = Me._buttonSave
        Me.ActionItem1 = Me._buttonPrintInvoice
        Me.PrintInvoiceButton = Me._buttonPrintInvoice
        Me.OpenUydsButton = Me._buttonUydsOpen
        Me.PaymentEdit = Me._buttonCreateTask
        Me.AddButton = Me._buttonCreateTask
        Me.CreateTaskButton = Me._buttonCreateTask
        Me.PaymentCheck = Me._buttonShowTask
        Me.EditButton = Me._buttonShowTask
        Me.ShowTaskButton = Me._buttonShowTask
        Me.NewTaskButton = Me._buttonNewTask
        Me.DockManager = Me._dockManager
        Me.DockPanel1 = Me._dockPanel1
        Me.UserInfoItem = Me._dockPanel1
        Me.AmountEdit = Me._dockPanel1
        Me.EditPanel = Me._groupMain
        Me.MainGroup = Me._groupMain
        Me.MenuBar = Me._contextMenuMain
        Me.MainContextMenu = Me._contextMenuMain
        Me.RecordsView = Me._gridViewOther
        Me.DocumentsView = Me._gridViewFiles
        Me.SourceEdit = Me.DetailGridView
        Me.SubGrid = Me.DetailGridView
        Me.SummaryView = Me.DetailGridView
        Me.ItemColumn = Me._columnFile1
        Me.ItemButtonEdit = Me._itemButtonEdit
        Me.IdRow = Me._idRow
        Me.TasksView = Me._gridViewTasks
        Me.TasksGrid = Me._gridTasks
        Me.DeductionsGrid = Me._gridDeductions
        Me.DeductionsView = Me._gridViewDeductions
        Me.OtherDeductionsGrid = Me._gridOtherDeductions
        Me.TasksElement = Me._accordionElementTasks
        Me.DeductionsElement = Me._accordionElementDeductions
        Me.LabCariElement = Me._accordionElementLabCari
        Me.DatesElement = Me._accordionElementDates
        Me.ExtraInfoElement = Me._accordionElementExtraInfo
        Me.Controls.Add(Me.DetailGrid)
        Me.Controls.Add(Me._vGridProgressInfo)
        Me.Controls.Add(Me._groupMain)
        Me.Controls.Add(Me._dockPanel1)
        Me._vGridProgressInfo.Dock = DockStyle.Top
        Me._vGridProgressInfo.Height = 250
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Text = "MainForm4"
        AddHandler Me.Load, AddressOf Me.LoadRecord
        AddHandler Me.FormClosing, AddressOf Me.HandleFormClosing
        AddHandler Me._buttonClose.Click, AddressOf Me.CloseButtonClick
        AddHandler Me._buttonSave.Click, AddressOf Me.ConfirmAndClose
        AddHandler Me._buttonUydsOpen.Click, AddressOf Me.OnUydsButtonClick
        AddHandler Me._buttonPrintInvoice.Click, AddressOf Me.OnPrintInvoiceClick
        AddHandler Me._buttonCreateTask.Click, AddressOf Me.OnAddButtonClick
        AddHandler Me._buttonShowTask.Click, AddressOf Me.OnEditButtonClick
        AddHandler Me._buttonNewTask.Click, AddressOf Me.OpenEditDialog
        AddHandler Me.RefreshButton.Click, AddressOf Me.OnRefreshClick
        AddHandler Me._gridViewTasks.DoubleClick, AddressOf Me.ShowConfirmAndReload
        AddHandler Me._gridViewFiles.DoubleClick, AddressOf Me.OnFilesViewDoubleClick
        AddHandler Me._vGridProgressInfo.ValidatingEditor, AddressOf Me.ValidateGridEditor
        AddHandler Me._vGridProgressInfo.Resize, AddressOf Me.CalculateBalance
        AddHandler Me._accordionMain.ExpandStateChanged, AddressOf Me.OnExpandStateChanged
        AddHandler Me.DetailGridView.CellValueChanged, AddressOf Me.OnCellValueChanged
        AddHandler Me.DetailGridView.RowDeleted, AddressOf Me.OnRowDeleted
        AddHandler Me.DetailGridView.RowUpdated, AddressOf Me.OnRowObjectChanged
        AddHandler Me.DetailGridView.ValidateRow, AddressOf Me.OnValidateRow
        AddHandler Me._itemButtonEdit.ButtonPressed, AddressOf Me.OnSaveButtonPressed
    End Sub
End Class
