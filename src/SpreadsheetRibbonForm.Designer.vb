Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents SpreadsheetButton01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton04 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton05 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetSubMenu01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetButton06 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton07 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton08 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton09 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton10 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents GalleryDropDown012 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandGalleryDropDown01 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryDropDown022 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandGalleryDropDown02 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryDropDown033 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandGalleryDropDown03 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetButton12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetSubMenu02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetButton13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents FormatAsTableGallery As DevExpress.XtraSpreadsheet.UI.GalleryFormatAsTableItem
    Friend WithEvents CommandGalleryDropDown04 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ChangeStyleGallery As DevExpress.XtraSpreadsheet.UI.GalleryChangeStyleItem
    Friend WithEvents SpreadsheetSubMenu03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetButton16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButton17 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem

    Friend WithEvents SpreadsheetControl1 As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents messageItem As DevExpress.XtraBars.BarEditItem
    Private spreadsheetControl, detailPanel As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Private titleEdit, codeEdit, levelEdit, BarEditItemSelection, beiSelection As DevExpress.XtraBars.BarEditItem
    Private lookupPrimary, lookupSecondary As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Private RibbonPageGroupSelection As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private exportBarItem As DevExpress.XtraBars.BarButtonItem
    Private saveDialog As DevExpress.XtraEditors.XtraSaveFileDialog

    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.Ribbon = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPageMain = New DevExpress.XtraBars.Ribbon.RibbonPage("RibbonPageMain")
        Me.RibbonGroupMain = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonGroupSecondary = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonGroupTertiary = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButton = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "BarButton"}
        Me.BarButtonAction = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "BarButtonAction"}
        Me.TextEditRepository = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.NameComboRepository = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ComboBoxRepository = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.TextEditItem = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditValue = New DevExpress.XtraBars.BarEditItem() With {.Caption = "BarEditValue", .Edit = Me.TextEditRepository, .EditWidth = 200}
        Me.BarEditOptions = New DevExpress.XtraBars.BarEditItem() With {.Caption = "BarEditOptions", .Edit = Me.NameComboRepository, .EditWidth = 150}
        Me.BarEditSelector = New DevExpress.XtraBars.BarEditItem() With {.Caption = "BarEditSelector", .Edit = Me.ComboBoxRepository, .EditWidth = 150}
        Me.messageItem = New DevExpress.XtraBars.BarEditItem() With {.Caption = "messageItem", .Edit = Me.TextEditItem, .EditWidth = 200}
        Me.ComboBoxRepository2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.MainGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DetailGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SummaryGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SearchLookUpRepository = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit() With {.PopupView = Me.MainGridView}
        Me.SearchLookUpSecondary = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit() With {.PopupView = Me.DetailGridView}
        Me.SearchLookUpTertiary = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit() With {.PopupView = Me.SummaryGridView}
        Me.EditItemPrimary = New DevExpress.XtraBars.BarEditItem() With {.Caption = "EditItemPrimary", .Edit = Me.ComboBoxRepository2, .EditWidth = 150}
        Me.EditItemChanged = New DevExpress.XtraBars.BarEditItem() With {.Caption = "EditItemChanged", .Edit = Me.SearchLookUpRepository, .EditWidth = 150}
        Me.EditItemSelected = New DevExpress.XtraBars.BarEditItem() With {.Caption = "EditItemSelected", .Edit = Me.SearchLookUpSecondary, .EditWidth = 150}
        Me.EditItemTertiary = New DevExpress.XtraBars.BarEditItem() With {.Caption = "EditItemTertiary", .Edit = Me.SearchLookUpTertiary, .EditWidth = 150}
        Me.Ribbon.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButton, Me.BarButtonAction, Me.BarEditValue, Me.BarEditOptions, Me.messageItem, Me.BarEditSelector, Me.EditItemPrimary, Me.EditItemChanged, Me.EditItemSelected, Me.EditItemTertiary})
        For Each item As DevExpress.XtraBars.BarItem In New DevExpress.XtraBars.BarItem() {Me.BarButton, Me.BarButtonAction, Me.BarEditValue, Me.BarEditOptions, Me.messageItem}
            Me.RibbonGroupMain.ItemLinks.Add(item)
        Next
        Me.RibbonGroupSecondary.ItemLinks.Add(Me.BarEditSelector)
        For Each item As DevExpress.XtraBars.BarItem In New DevExpress.XtraBars.BarItem() {Me.EditItemPrimary, Me.EditItemChanged, Me.EditItemSelected, Me.EditItemTertiary}
            Me.RibbonGroupTertiary.ItemLinks.Add(item)
        Next
        Me.RibbonPageMain.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonGroupMain, Me.RibbonGroupSecondary, Me.RibbonGroupTertiary})
        Me.Ribbon.Pages.Add(Me.RibbonPageMain)
        Me.SpreadsheetControl1 = New DevExpress.XtraSpreadsheet.SpreadsheetControl() With {.Dock = DockStyle.Fill}
        Me.FormulaBar = New DevExpress.XtraSpreadsheet.SpreadsheetFormulaBar() With {.Dock = DockStyle.Top, .Height = 24}
        Me.Splitter = New DevExpress.XtraEditors.SplitterControl() With {.Dock = DockStyle.Top}
        Me.SaveFileDialog = New DevExpress.XtraEditors.XtraSaveFileDialog()
        Me.spreadsheetControl = Me.SpreadsheetControl1
        Me.detailPanel = Me.SpreadsheetControl1
        Me.titleEdit = Me.BarEditValue
        Me.codeEdit = Me.BarEditOptions
        Me.levelEdit = Me.BarEditSelector
        Me.BarEditItemSelection = Me.BarEditSelector
        Me.beiSelection = Me.EditItemPrimary
        Me.lookupPrimary = Me.SearchLookUpRepository
        Me.lookupSecondary = Me.SearchLookUpSecondary
        Me.RibbonPageGroupSelection = Me.RibbonGroupSecondary
        Me.exportBarItem = Me.BarButtonAction
        Me.saveDialog = Me.SaveFileDialog
        Me.Controls.Add(Me.SpreadsheetControl1)
        Me.Controls.Add(Me.Splitter)
        Me.Controls.Add(Me.FormulaBar)
        Me.Controls.Add(Me.Ribbon)
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Text = "SpreadsheetRibbonForm"
        AddHandler Me.Load, AddressOf Me.OnLoadPlaceholder
        AddHandler Me.Load, AddressOf Me.HandleLoad
        AddHandler Me.Load, AddressOf Me.UpdateBarVisibility
        AddHandler Me.Shown, AddressOf Me.HandleFormShown
        AddHandler Me.FormClosing, AddressOf Me.ConfirmClose
        AddHandler Me.FormClosed, AddressOf Me.HandleFormClosed
        AddHandler Me.BarButton.ItemClick, AddressOf Me.OnExportClick
        AddHandler Me.BarButtonAction.ItemClick, AddressOf Me.OnPreviewClick
        AddHandler Me.BarEditValue.EditValueChanged, AddressOf Me.OnTitleChanged
        AddHandler Me.EditItemPrimary.EditValueChanged, AddressOf Me.ReloadRecords
        AddHandler Me.SearchLookUpRepository.EditValueChanged, AddressOf Me.OnSearchClick
        AddHandler Me.MainGridView.FocusedRowChanged, AddressOf Me.UpdateDetailsOnRowChange
        AddHandler Me.DetailGridView.FocusedRowChanged, AddressOf Me.UpdateSummaryOnRowChange
    End Sub

    Private Sub BuildReport(recordId As Integer)
        Throw New NotSupportedException("SpreadsheetRibbonForm.BuildReport: what it builds in the sheet for the record is not part of the source.")
    End Sub

    Private Sub ResetExportView()
        Throw New NotSupportedException("SpreadsheetRibbonForm.ResetExportView: what it resets before the export button is hidden is not part of the source.")
    End Sub
End Class
