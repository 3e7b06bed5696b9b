<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProductionPlaceForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch
            Throw
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.ProductionPlaceTabPage = New DevExpress.XtraTab.XtraTabPage()
        Me.MainGrid = New DevExpress.XtraGrid.GridControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CodeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteRecordMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameEditor = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.ProductionPlaceTabPage.SuspendLayout()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Dock = CType(EmbeddedData.ReadInt32(77504), System.Windows.Forms.DockStyle)
        Me.TabControl.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(77508), EmbeddedData.ReadInt32(77512))
        Me.TabControl.Name = ResourceStrings2.GetString2(23597)
        Me.TabControl.SelectedTabPage = Me.ProductionPlaceTabPage
        Me.TabControl.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(77516), EmbeddedData.ReadInt32(77520))
        Me.TabControl.TabIndex = EmbeddedData.ReadInt32(77524)
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.ProductionPlaceTabPage})
        '
        'ProductionPlaceTabPage
        '
        Me.ProductionPlaceTabPage.Controls.Add(Me.MainGrid)
        Me.ProductionPlaceTabPage.Name = ResourceStrings2.GetString2(364536)
        Me.ProductionPlaceTabPage.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(77536), EmbeddedData.ReadInt32(77540))
        Me.ProductionPlaceTabPage.Text = ResourceStrings2.GetString2(364579)
        '
        'MainGrid
        '
        Me.MainGrid.Dock = CType(EmbeddedData.ReadInt32(77544), System.Windows.Forms.DockStyle)
        Me.MainGrid.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(77548), EmbeddedData.ReadInt32(77552))
        Me.MainGrid.MainView = Me.GridView
        Me.MainGrid.Name = ResourceStrings2.GetString2(29013)
        Me.MainGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.NameEditor})
        Me.MainGrid.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(77564), EmbeddedData.ReadInt32(77568))
        Me.MainGrid.TabIndex = EmbeddedData.ReadInt32(77572)
        Me.MainGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView})
        '
        'GridView
        '
        Me.GridView.Appearance.HeaderPanel.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(77584), CType(EmbeddedData.ReadInt32(77588), System.Drawing.FontStyle))
        Me.GridView.Appearance.HeaderPanel.Options.UseFont = EmbeddedData.ReadInt32(77592) <> 0
        Me.GridView.Appearance.HeaderPanel.Options.UseTextOptions = EmbeddedData.ReadInt32(77596) <> 0
        Me.GridView.Appearance.HeaderPanel.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(77600), DevExpress.Utils.HorzAlignment)
        Me.GridView.ColumnPanelRowHeight = EmbeddedData.ReadInt32(77604)
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.NameColumn, Me.CodeColumn})
        Me.GridView.GridControl = Me.MainGrid
        Me.GridView.Name = ResourceStrings2.GetString2(13958)
        Me.GridView.OptionsView.NewItemRowPosition = CType(EmbeddedData.ReadInt32(77620), DevExpress.XtraGrid.Views.Grid.NewItemRowPosition)
        Me.GridView.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(77624) <> 0
        Me.GridView.RowHeight = EmbeddedData.ReadInt32(77628)
        Me.GridView.RowSeparatorHeight = EmbeddedData.ReadInt32(77632)
        '
        'NameColumn
        '
        Me.NameColumn.Caption = ResourceStrings2.GetString2(20649)
        Me.NameColumn.FieldName = ResourceStrings2.GetString2(20649)
        Me.NameColumn.Name = ResourceStrings2.GetString2(16760)
        Me.NameColumn.OptionsColumn.AllowEdit = EmbeddedData.ReadInt32(77636) <> 0
        '
        'CodeColumn
        '
        Me.CodeColumn.Caption = ResourceStrings2.GetString2(25916)
        Me.CodeColumn.ColumnEdit = Me.NameEditor
        Me.CodeColumn.FieldName = ResourceStrings2.GetString2(20632)
        Me.CodeColumn.Name = ResourceStrings2.GetString2(16827)
        Me.CodeColumn.Visible = EmbeddedData.ReadInt32(77640) <> 0
        Me.CodeColumn.VisibleIndex = EmbeddedData.ReadInt32(77644)
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteRecordMenuItem})
        Me.GridContextMenu.Name = ResourceStrings2.GetString2(33436)
        Me.GridContextMenu.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(77656), EmbeddedData.ReadInt32(77660))
        '
        'DeleteRecordMenuItem
        '
        Me.DeleteRecordMenuItem.Image = AppResources.cancel_32x32
        Me.DeleteRecordMenuItem.Name = ResourceStrings2.GetString2(33471)
        Me.DeleteRecordMenuItem.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(77664), EmbeddedData.ReadInt32(77668))
        Me.DeleteRecordMenuItem.Text = ResourceStrings2.GetString2(33522)
        '
        'NameEditor
        '
        Me.NameEditor.AutoHeight = EmbeddedData.ReadInt32(77672) <> 0
        Me.NameEditor.MaxLength = EmbeddedData.ReadInt32(77676)
        Me.NameEditor.Name = ResourceStrings2.GetString2(25956)
        '
        'ProductionPlaceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(77680), EmbeddedData.ReadSingle(77684))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(77688), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(77692), EmbeddedData.ReadInt32(77696))
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(77700), System.Windows.Forms.FormBorderStyle)
        Me.Name = ResourceStrings2.GetString2(364620)
        Me.StartPosition = CType(EmbeddedData.ReadInt32(77704), System.Windows.Forms.FormStartPosition)
        Me.Text = ResourceStrings2.GetString2(364645)
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(EmbeddedData.ReadInt32(77708) <> 0)
        Me.ProductionPlaceTabPage.ResumeLayout(EmbeddedData.ReadInt32(77712) <> 0)
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(EmbeddedData.ReadInt32(77716) <> 0)
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(EmbeddedData.ReadInt32(77720) <> 0)

    End Sub

    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents ProductionPlaceTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteRecordMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
