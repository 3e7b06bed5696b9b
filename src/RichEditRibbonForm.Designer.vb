Imports System.ComponentModel
Imports DevExpress.XtraReports.UI

Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private _components As System.ComponentModel.IContainer

    ''Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents HomePageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1, BarButtonItem2, BarButtonItem3, BarButtonItem4, ToolItem1, ToolItem2, ToggleItem1, ToggleItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HeaderEdit, GroupEdit, SenderEdit, NameEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents TemplateCombo As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents VariableCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents FilterBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lstResults As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents RecordNoEdit As DevExpress.XtraEditors.TextEdit
    Friend DocumentTypeEdit, DescriptionEdit As DevExpress.XtraBars.BarEditItem
    Private RichEditor, RichEditControl1, richEditControl, DocumentEditor As DevExpress.XtraRichEdit.RichEditControl
    Private cboTable, cboColumn, cboDatabase As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ModuleItem As DevExpress.XtraBars.BarStaticItem
    Private txtTitle, txtDescription As DevExpress.XtraBars.BarEditItem
    Private txtRecordId As DevExpress.XtraEditors.TextEdit
    Private cmbSource As DevExpress.XtraEditors.ComboBoxEdit
    Private saveFileDialog As DevExpress.XtraEditors.XtraSaveFileDialog

    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.EditorControl = New DevExpress.XtraRichEdit.RichEditControl() With {.Dock = DockStyle.Fill}
        Me.Ribbon = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.HomePage = New DevExpress.XtraRichEdit.UI.HomeRibbonPage() With {.Text = "HomePage"}
        Me.HomePageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "BarButtonItem1"}
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "BarButtonItem2"}
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "BarButtonItem3"}
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "BarButtonItem4"}
        Me.ToolItem1 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "ToolItem1"}
        Me.ToolItem2 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "ToolItem2"}
        Me.ToggleItem1 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "ToggleItem1"}
        Me.ToggleItem2 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "ToggleItem2"}
        Me.NameTextEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PathTextEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.TypeComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.TemplateCombo = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.HeaderEdit = New DevExpress.XtraBars.BarEditItem() With {.Caption = "HeaderEdit", .Edit = Me.NameTextEdit, .EditWidth = 200}
        Me.GroupEdit = New DevExpress.XtraBars.BarEditItem() With {.Caption = "GroupEdit", .Edit = Me.TemplateCombo, .EditWidth = 150}
        Me.SenderEdit = New DevExpress.XtraBars.BarEditItem() With {.Caption = "SenderEdit", .Edit = Me.TypeComboBox, .EditWidth = 150}
        Me.NameEditItem = New DevExpress.XtraBars.BarEditItem() With {.Caption = "NameEditItem", .Edit = Me.PathTextEdit, .EditWidth = 150}
        Me.InfoStaticItem = New DevExpress.XtraBars.BarStaticItem()
        Me.ModuleItem = New DevExpress.XtraBars.BarStaticItem()
        Me.Ribbon.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ToolItem1, Me.ToolItem2, Me.ToggleItem1, Me.ToggleItem2, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.HeaderEdit, Me.GroupEdit, Me.SenderEdit, Me.NameEditItem, Me.ModuleItem, Me.InfoStaticItem})
        For Each item As DevExpress.XtraBars.BarItem In Me.Ribbon.Items
            Me.HomePageGroup.ItemLinks.Add(item)
        Next
        Me.HomePage.Groups.Add(Me.HomePageGroup)
        Me.Ribbon.Pages.Add(Me.HomePage)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me._components) With {.Form = Me}
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel() With {.Text = "DockPanel1", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right, .Width = 250}
        Me.VariableCombo = New DevExpress.XtraEditors.ComboBoxEdit() With {.Dock = DockStyle.Top}
        Me.FilterBox = New DevExpress.XtraEditors.TextEdit() With {.Dock = DockStyle.Top}
        Me.lstResults = New DevExpress.XtraEditors.ListBoxControl() With {.Dock = DockStyle.Fill}
        Me.DockPanel1.Controls.AddRange(New Control() {Me.lstResults, Me.FilterBox, Me.VariableCombo})
        Me.DockManager1.RootPanels.Add(Me.DockPanel1)
        Me.RecordNoEdit = New DevExpress.XtraEditors.TextEdit() With {.Dock = DockStyle.Top}
        Me.RecordNoEdit.Properties.ReadOnly = True
        Me.SaveDialog = New DevExpress.XtraEditors.XtraSaveFileDialog()
        Me.RichEditor = Me.EditorControl
        Me.RichEditControl1 = Me.EditorControl
        Me.richEditControl = Me.EditorControl
        Me.DocumentEditor = Me.EditorControl
        Me.cboTable = Me.HeaderEdit
        Me.cboColumn = Me.GroupEdit
        Me.cboDatabase = Me.SenderEdit
        Me.txtTitle = Me.HeaderEdit
        Me.DocumentTypeEdit = Me.HeaderEdit
        Me.txtDescription = Me.GroupEdit
        Me.DescriptionEdit = Me.GroupEdit
        Me.txtRecordId = Me.RecordNoEdit
        Me.cmbSource = Me.VariableCombo
        Me.saveFileDialog = Me.SaveDialog
        Me.Controls.Add(Me.EditorControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RecordNoEdit)
        Me.Controls.Add(Me.Ribbon)
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Text = "RichEditRibbonForm"
        AddHandler Me.Load, AddressOf Me.FormLoadHandler
        AddHandler Me.FormClosing, AddressOf Me.ConfirmSaveOnClose
        AddHandler Me.VariableCombo.SelectedIndexChanged, AddressOf Me.FormLoadHandler
        AddHandler Me.lstResults.DoubleClick, AddressOf Me.SelectPageFromList
        AddHandler Me.FilterBox.EditValueChanged, AddressOf Me.FilterResults
        AddHandler Me.ToolItem1.ItemClick, AddressOf Me.ExportItemClicked
        AddHandler Me.ToolItem2.ItemClick, AddressOf Me.OnSaveItemClick
        AddHandler Me.ToggleItem1.ItemClick, AddressOf Me.SaveDocumentItemClick
        AddHandler Me.ToggleItem2.ItemClick, AddressOf Me.SaveCopyItemClick
    End Sub

End Class
