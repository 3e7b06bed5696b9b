<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class GridForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend StockGridView As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend newLst As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend MainGridView As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend BranchLookUp As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend DetailPanel As DevExpress.XtraEditors.GroupControl
    Friend ToggleVisibilityButton As DevExpress.XtraEditors.SimpleButton
    Friend FillValueEdit As DevExpress.XtraEditors.CheckEdit
    Friend GridPopupMenu As System.Windows.Forms.ContextMenuStrip

    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TransferItemsComboBox = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.TransferButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.PaymentNumberComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ViewPaymentMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSiteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearPaymentMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspendLayout()
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Height = 60
        Me.TransferItemsComboBox.Location = New System.Drawing.Point(10, 25)
        Me.TransferItemsComboBox.Width = 250
        Me.TransferButton.Location = New System.Drawing.Point(270, 23)
        Me.CheckEdit1.Location = New System.Drawing.Point(380, 25)
        Me.SimpleButton1.Location = New System.Drawing.Point(500, 23)
        Me.GroupControl1.Controls.Add(Me.TransferItemsComboBox)
        Me.GroupControl1.Controls.Add(Me.TransferButton)
        Me.GroupControl1.Controls.Add(Me.CheckEdit1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Height = 400
        Me.GroupControl2.Controls.Add(Me.GridControl3)
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.BandedGridView1
        Me.GridControl3.RepositoryItems.Add(Me.PaymentNumberComboBox)
        Me.GridControl3.ViewCollection.Add(Me.BandedGridView1)
        Me.BandedGridView1.GridControl = Me.GridControl3
        Me.BandedGridView1.Bands.Add(Me.GridBand1)
        Me.BandedGridView1.Bands.Add(Me.GridBand2)
        Me.BandedGridView1.Bands.Add(Me.GridBand3)
        Me.ContextMenuStrip1.Items.Add(Me.ViewPaymentMenuItem)
        Me.ContextMenuStrip1.Items.Add(Me.OpenSiteMenuItem)
        Me.ContextMenuStrip1.Items.Add(Me.MenuSeparator1)
        Me.ContextMenuStrip1.Items.Add(Me.ClearPaymentMenuItem)
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "GridForm"
        Me.ResumeLayout(False)
        Me.StockGridView = Me.BandedGridView1
        Me.newLst = Me.BandedGridView1
        Me.MainGridView = Me.BandedGridView1
        Me.BranchLookUp = Me.TransferItemsComboBox
        Me.DetailPanel = Me.GroupControl2
        Me.ToggleVisibilityButton = Me.SimpleButton1
        Me.FillValueEdit = Me.CheckEdit1
        Me.GridPopupMenu = Me.ContextMenuStrip1
        AddHandler Me.PaymentNumberComboBox.EditValueChanging, AddressOf Me.OnCellValueChanging
        AddHandler Me.TransferButton.Click, AddressOf Me.RunImport
        AddHandler Me.BandedGridView1.PopupMenuShowing, AddressOf Me.OnGridPopupMenuShowing
        AddHandler Me.ViewPaymentMenuItem.Click, AddressOf Me.OpenSelectedItem
        AddHandler Me.OpenSiteMenuItem.Click, AddressOf Me.OpenDetailsView
        AddHandler Me.SimpleButton1.Click, AddressOf Me.ToggleDetailPanel
        AddHandler Me.ClearPaymentMenuItem.Click, AddressOf Me.SetFocusedRowValues
        AddHandler Me.CheckEdit1.CheckedChanged, AddressOf Me.FillAllRows
    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PaymentNumberComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumnTotalLevelYd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumnLevelYd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumnRelatedPaymentYd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumnLevelYds As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumnTotalLevelYds As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumnRelatedPaymentYds As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents TransferButtonEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents TransferItemsComboBox As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents TransferButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ViewPaymentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSiteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents MenuSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearPaymentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit

    Private _titleText As String
End Class
