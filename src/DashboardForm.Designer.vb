Partial Public NotInheritable Class DashboardForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NavigationElement As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwelfthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents ContentGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SidePanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents SidePanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondaryButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Private gvListe As DevExpress.XtraGrid.Views.Grid.GridView

    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me._gridControl = New DevExpress.XtraGrid.GridControl()
        Me._gridViewHakedis = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me._groupControl = New DevExpress.XtraEditors.GroupControl()
        Me._labelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me._dateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me._dateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me._labelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me._checkedCompanies = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me._listButton = New DevExpress.XtraEditors.SimpleButton()
        Me._contextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me._siteOpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._progressOpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me._addTaskMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        gvListe = Me._gridViewHakedis
        Me.SuspendLayout()
        Me._gridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me._gridControl.MainView = Me._gridViewHakedis
        Me._gridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me._gridViewHakedis})
        Me._gridControl.ContextMenuStrip = Me._contextMenuStrip
        Me._gridViewHakedis.GridControl = Me._gridControl
        Me._contextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._siteOpenMenuItem, Me._progressOpenMenuItem, Me._separator1, Me._addTaskMenuItem})
        Me._groupControl.Dock = System.Windows.Forms.DockStyle.Top
        Me._groupControl.Height = 60
        Me._labelControl1.Location = New System.Drawing.Point(8, 30)
        Me._dateEdit1.Location = New System.Drawing.Point(50, 27)
        Me._dateEdit2.Location = New System.Drawing.Point(160, 27)
        Me._labelControl2.Location = New System.Drawing.Point(280, 30)
        Me._checkedCompanies.Location = New System.Drawing.Point(340, 27)
        Me._checkedCompanies.Width = 220
        Me._listButton.Location = New System.Drawing.Point(570, 25)
        Me._groupControl.Controls.AddRange(New System.Windows.Forms.Control() {Me._labelControl1, Me._dateEdit1, Me._dateEdit2, Me._labelControl2, Me._checkedCompanies, Me._listButton})
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me._gridControl)
        Me.Controls.Add(Me._groupControl)
        Me.Name = "DashboardForm"
        AddHandler Me.Load, AddressOf HandleFormLoad
        AddHandler Me.FormClosing, AddressOf HandleFormClosing
        AddHandler Me.Shown, AddressOf HandleShown
        Me.ResumeLayout(False)
    End Sub
End Class
