<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentDefinitionForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentDefinitionForm))
        Me.MainGroup = New DevExpress.XtraEditors.GroupControl()
        Me.FilterGroup = New DevExpress.XtraEditors.GroupControl()
        Me.ListButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ImportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.NewDocumentButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DocumentGrid = New DevExpress.XtraGrid.GridControl()
        Me.DocumentGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FirstColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SecondColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ThirdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DefinitionCodeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RequiredColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TypeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FourthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainGroup.SuspendLayout()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterGroup.SuspendLayout()
        CType(Me.DocumentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainGroup
        '
        Me.MainGroup.Borders = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.MainGroup.Controls.Add(Me.FilterGroup)
        Me.MainGroup.Controls.Add(Me.DocumentGrid)
        Me.MainGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainGroup.Location = New System.Drawing.Point(0, 0)
        Me.MainGroup.Name = "MainGroup"
        Me.MainGroup.Size = New System.Drawing.Size(929, 383)
        Me.MainGroup.TabIndex = 0
        Me.MainGroup.Text = "MainGroup"
        '
        'FilterGroup
        '
        Me.FilterGroup.Borders = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.FilterGroup.Controls.Add(Me.ListButton)
        Me.FilterGroup.Controls.Add(Me.ImportButton)
        Me.FilterGroup.Controls.Add(Me.NewDocumentButton)
        Me.FilterGroup.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FilterGroup.Location = New System.Drawing.Point(2, 291)
        Me.FilterGroup.Name = "FilterGroup"
        Me.FilterGroup.Size = New System.Drawing.Size(925, 90)
        Me.FilterGroup.TabIndex = 1
        Me.FilterGroup.Text = "FilterGroup"
        '
        'ListButton
        '
        Me.ListButton.ImageOptions.Image = CType(resources.GetObject("CmdListele.ImageOptions.Image"), System.Drawing.Image)
        Me.ListButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.ListButton.Location = New System.Drawing.Point(12, 27)
        Me.ListButton.Name = "ListButton"
        Me.ListButton.Size = New System.Drawing.Size(122, 57)
        Me.ListButton.TabIndex = 0
        Me.ListButton.Text = "Listele"
        '
        'ImportButton
        '
        Me.ImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImportButton.Appearance.Options.UseTextOptions = True
        Me.ImportButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ImportButton.ImageOptions.Image = AppResources.loadfrom_32x32
        Me.ImportButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ImportButton.Location = New System.Drawing.Point(601, 27)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(176, 57)
        Me.ImportButton.TabIndex = 1
        Me.ImportButton.Text = "Onayless' Belge İçeri Aktar"
        '
        'NewDocumentButton
        '
        Me.NewDocumentButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewDocumentButton.ImageOptions.Image = AppResources.new_32x32
        Me.NewDocumentButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.NewDocumentButton.Location = New System.Drawing.Point(783, 27)
        Me.NewDocumentButton.Name = "NewDocumentButton"
        Me.NewDocumentButton.Size = New System.Drawing.Size(136, 57)
        Me.NewDocumentButton.TabIndex = 2
        Me.NewDocumentButton.Text = "Yeni Belge"
        '
        'DocumentGrid
        '
        Me.DocumentGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DocumentGrid.Location = New System.Drawing.Point(5, 25)
        Me.DocumentGrid.MainView = Me.DocumentGridView
        Me.DocumentGrid.Name = "DocumentGrid"
        Me.DocumentGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.GroupComboBox})
        Me.DocumentGrid.Size = New System.Drawing.Size(919, 262)
        Me.DocumentGrid.TabIndex = 0
        Me.DocumentGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DocumentGridView})
        '
        'DocumentGridView
        '
        Me.DocumentGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn, Me.DefinitionCodeColumn, Me.RequiredColumn, Me.TypeColumn, Me.FourthColumn})
        Me.DocumentGridView.GridControl = Me.DocumentGrid
        Me.DocumentGridView.Name = "DocumentGridView"
        Me.DocumentGridView.OptionsBehavior.AutoExpandAllGroups = True
        Me.DocumentGridView.OptionsView.ColumnAutoWidth = False
        '
        'FirstColumn
        '
        Me.FirstColumn.Caption = "KayitNo"
        Me.FirstColumn.FieldName = "KayitNo"
        Me.FirstColumn.Name = "FirstColumn"
        '
        'SecondColumn
        '
        Me.SecondColumn.Caption = "Belge Türü"
        Me.SecondColumn.ColumnEdit = Me.GroupComboBox
        Me.SecondColumn.FieldName = "Belge Türü"
        Me.SecondColumn.Name = "SecondColumn"
        Me.SecondColumn.Visible = True
        Me.SecondColumn.VisibleIndex = 1
        '
        'GroupComboBox
        '
        Me.GroupComboBox.AutoComplete = False
        Me.GroupComboBox.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GroupComboBox.Name = "GroupComboBox"
        '
        'ThirdColumn
        '
        Me.ThirdColumn.Caption = "Açıklama"
        Me.ThirdColumn.FieldName = "Açıklama"
        Me.ThirdColumn.Name = "ThirdColumn"
        Me.ThirdColumn.Visible = True
        Me.ThirdColumn.VisibleIndex = 0
        '
        'DefinitionCodeColumn
        '
        Me.DefinitionCodeColumn.Caption = "Tanıtım Kodu"
        Me.DefinitionCodeColumn.FieldName = "Tanıtım Kodu"
        Me.DefinitionCodeColumn.Name = "DefinitionCodeColumn"
        Me.DefinitionCodeColumn.OptionsColumn.AllowEdit = False
        '
        'RequiredColumn
        '
        Me.RequiredColumn.Caption = "Zorunlu"
        Me.RequiredColumn.FieldName = "Zorunlu"
        Me.RequiredColumn.Name = "RequiredColumn"
        Me.RequiredColumn.OptionsColumn.AllowEdit = False
        '
        'TypeColumn
        '
        Me.TypeColumn.Caption = "TypeColumn"
        Me.TypeColumn.FieldName = "Tip"
        Me.TypeColumn.Name = "TypeColumn"
        Me.TypeColumn.OptionsColumn.AllowEdit = False
        '
        'FourthColumn
        '
        Me.FourthColumn.Caption = "Zorunlu"
        Me.FourthColumn.FieldName = "Onaylayan"
        Me.FourthColumn.Name = "FourthColumn"
        Me.FourthColumn.OptionsColumn.ReadOnly = True
        Me.FourthColumn.UnboundExpression = "Iif([Zorunlu], 'Evet', 'Hayır')"
        Me.FourthColumn.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.FourthColumn.Visible = True
        Me.FourthColumn.VisibleIndex = 2
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyMenuItem, Me.EditMenuItem, Me.DeleteMenuItem})
        Me.GridContextMenu.Name = "GridContextMenu"
        Me.GridContextMenu.Size = New System.Drawing.Size(141, 70)
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = "CopyMenuItem"
        Me.CopyMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CopyMenuItem.Text = "Kopyala"
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Name = "EditMenuItem"
        Me.EditMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.EditMenuItem.Text = "Düzenle"
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = "DeleteMenuItem"
        Me.DeleteMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.DeleteMenuItem.Text = "Belge Sil"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "XtraOpenFileDialog1"
        '
        'DocumentDefinitionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(929, 383)
        Me.Controls.Add(Me.MainGroup)
        Me.Name = "DocumentDefinitionForm"
        Me.Text = "Fatura Belgeleri"
        CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainGroup.ResumeLayout(False)
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterGroup.ResumeLayout(False)
        CType(Me.DocumentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DocumentGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DocumentGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents NewDocumentButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefinitionCodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RequiredColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ListButton As DevExpress.XtraEditors.SimpleButton
End Class
