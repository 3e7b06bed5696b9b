Partial Public Class PersonnelEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private _components As System.ComponentModel.IContainer

    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RepositoryItemSearchLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit3View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Column8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit7View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Column1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemTextEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents CategoryRow1 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents EditorRow1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow4 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow5 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow6 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow7 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow8 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow9 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow10 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents CategoryRow2 As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents EditorRow11 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow12 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow13 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow14 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow15 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow16 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents XtraOpenFileDialog1 As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton

    Private RecordPanel, PermissionControl As DevExpress.XtraVerticalGrid.VGridControl
    Private ValueColumn, RecordControl, NameEdit, CodeEdit, NoteEdit, TextEdit1, TextEdit2, TextEdit3, TextEdit4, TextEdit5, TextEdit6, TextEdit7, TextEdit8, DateEdit1, DateEdit2, DateEdit3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Private Edit01, Edit02, Edit03, Edit04, Edit05, Edit06, Edit07, Edit08, Edit09, Edit10, Edit11, Edit12, Edit13, Edit14, Edit15, Edit16 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Private LookUpEdit1, LookUpEdit2, DetailLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Private CheckEdit1, CheckEdit2 As ToolStripMenuItem
    Private InputDialog As DevExpress.XtraEditors.XtraOpenFileDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PersonnelEditForm))
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.MenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepositoryItemSearchLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit3View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Column8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit7View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Column1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemTextEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.CategoryRow1 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.EditorRow1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow4 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow5 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow6 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow7 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow8 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow9 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow10 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.CategoryRow2 = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.EditorRow11 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow12 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow13 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow14 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow15 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow16 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog(Me._components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.RepositoryItemSearchLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit7View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VGridControl1
        '
        Me.VGridControl1.Appearance.RowHeaderPanel.BackColor = System.Drawing.Color.Transparent
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseBackColor = EmbeddedData.ReadInt32(98680) <> 0
        Me.VGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VGridControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(98684), EmbeddedData.ReadInt32(98688))
        Me.VGridControl1.Name = StringTable.GetString(399275)
        Me.VGridControl1.OptionsFilter.AllowFilter = EmbeddedData.ReadInt32(98692) <> 0
        Me.VGridControl1.OptionsFilter.AllowFilterEditor = EmbeddedData.ReadInt32(98696) <> 0
        Me.VGridControl1.OptionsView.FixedLineWidth = EmbeddedData.ReadInt32(98700)
        Me.VGridControl1.RecordWidth = EmbeddedData.ReadInt32(98704)
        Me.VGridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemSearchLookUpEdit3, Me.RepositoryItemSearchLookUpEdit7, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemTextEdit8})
        Me.VGridControl1.RowHeaderWidth = EmbeddedData.ReadInt32(98740)
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.CategoryRow1, Me.EditorRow1, Me.EditorRow2, Me.EditorRow3, Me.EditorRow4, Me.EditorRow5, Me.EditorRow6, Me.EditorRow7, Me.EditorRow8, Me.EditorRow9, Me.EditorRow10, Me.CategoryRow2, Me.EditorRow11, Me.EditorRow12, Me.EditorRow13, Me.EditorRow14, Me.EditorRow15, Me.EditorRow16})
        Me.VGridControl1.ScrollVisibility = CType(EmbeddedData.ReadInt32(98820), DevExpress.XtraVerticalGrid.ScrollVisibility)
        Me.VGridControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(98824), EmbeddedData.ReadInt32(98828))
        Me.VGridControl1.TabIndex = EmbeddedData.ReadInt32(98832)
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RepositoryItemPictureEdit1.CustomHeight = EmbeddedData.ReadInt32(98836)
        Me.RepositoryItemPictureEdit1.Name = StringTable.GetString(367864)
        Me.RepositoryItemPictureEdit1.NullText = StringTable.GetString(399302)
        Me.RepositoryItemPictureEdit1.SizeMode = CType(EmbeddedData.ReadInt32(98840), DevExpress.XtraEditors.Controls.PictureSizeMode)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem35, Me.MenuItem36})
        Me.ContextMenuStrip1.Name = StringTable.GetString(33436)
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(98856), EmbeddedData.ReadInt32(98860))
        '
        'MenuItem35
        '
        Me.MenuItem35.Name = StringTable.GetString(399347)
        Me.MenuItem35.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(98864), EmbeddedData.ReadInt32(98868))
        Me.MenuItem35.Text = StringTable.GetString(399408)
        '
        'MenuItem36
        '
        Me.MenuItem36.Name = StringTable.GetString(399437)
        Me.MenuItem36.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(98872), EmbeddedData.ReadInt32(98876))
        Me.MenuItem36.Text = StringTable.GetString(370750)
        '
        'RepositoryItemSearchLookUpEdit3
        '
        Me.RepositoryItemSearchLookUpEdit3.AutoHeight = EmbeddedData.ReadInt32(98880) <> 0
        Me.RepositoryItemSearchLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(98892), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemSearchLookUpEdit3.DisplayMember = StringTable.GetString(399496)
        Me.RepositoryItemSearchLookUpEdit3.Name = StringTable.GetString(383508)
        Me.RepositoryItemSearchLookUpEdit3.NullText = ""
        Me.RepositoryItemSearchLookUpEdit3.NullValuePrompt = StringTable.GetString(399515)
        Me.RepositoryItemSearchLookUpEdit3.PopupView = Me.RepositoryItemSearchLookUpEdit3View
        Me.RepositoryItemSearchLookUpEdit3.ValueMember = StringTable.GetString(399550)
        '
        'RepositoryItemSearchLookUpEdit3View
        '
        Me.RepositoryItemSearchLookUpEdit3View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Column8, Me.Column9, Me.Column18})
        Me.RepositoryItemSearchLookUpEdit3View.FocusRectStyle = CType(EmbeddedData.ReadInt32(98912), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.RepositoryItemSearchLookUpEdit3View.Name = StringTable.GetString(5842)
        Me.RepositoryItemSearchLookUpEdit3View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(98916) <> 0
        Me.RepositoryItemSearchLookUpEdit3View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(98920) <> 0
        '
        'Column8
        '
        Me.Column8.Caption = StringTable.GetString(399569)
        Me.Column8.FieldName = StringTable.GetString(399550)
        Me.Column8.Name = StringTable.GetString(16760)
        '
        'Column9
        '
        Me.Column9.Caption = StringTable.GetString(19829)
        Me.Column9.FieldName = StringTable.GetString(399496)
        Me.Column9.Name = StringTable.GetString(16827)
        Me.Column9.Visible = EmbeddedData.ReadInt32(98924) <> 0
        Me.Column9.VisibleIndex = EmbeddedData.ReadInt32(98928)
        '
        'Column18
        '
        Me.Column18.Caption = StringTable.GetString(399590)
        Me.Column18.FieldName = StringTable.GetString(399621)
        Me.Column18.Name = StringTable.GetString(16888)
        '
        'RepositoryItemSearchLookUpEdit7
        '
        Me.RepositoryItemSearchLookUpEdit7.AutoHeight = EmbeddedData.ReadInt32(98932) <> 0
        Me.RepositoryItemSearchLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(98944), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemSearchLookUpEdit7.DisplayMember = StringTable.GetString(263325)
        Me.RepositoryItemSearchLookUpEdit7.Name = StringTable.GetString(399650)
        Me.RepositoryItemSearchLookUpEdit7.NullText = StringTable.GetString(399713)
        Me.RepositoryItemSearchLookUpEdit7.PopupView = Me.RepositoryItemSearchLookUpEdit7View
        Me.RepositoryItemSearchLookUpEdit7.ValueMember = StringTable.GetString(263374)
        '
        'RepositoryItemSearchLookUpEdit7View
        '
        Me.RepositoryItemSearchLookUpEdit7View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Column1, Me.Column2})
        Me.RepositoryItemSearchLookUpEdit7View.FocusRectStyle = CType(EmbeddedData.ReadInt32(98960), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.RepositoryItemSearchLookUpEdit7View.Name = StringTable.GetString(5366)
        Me.RepositoryItemSearchLookUpEdit7View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(98964) <> 0
        Me.RepositoryItemSearchLookUpEdit7View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(98968) <> 0
        '
        'Column1
        '
        Me.Column1.Caption = StringTable.GetString(263374)
        Me.Column1.FieldName = StringTable.GetString(263374)
        Me.Column1.Name = StringTable.GetString(16955)
        '
        'Column2
        '
        Me.Column2.Caption = StringTable.GetString(385929)
        Me.Column2.FieldName = StringTable.GetString(263325)
        Me.Column2.Name = StringTable.GetString(25933)
        Me.Column2.Visible = EmbeddedData.ReadInt32(98972) <> 0
        Me.Column2.VisibleIndex = EmbeddedData.ReadInt32(98976)
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = EmbeddedData.ReadInt32(98980) <> 0
        Me.RepositoryItemTextEdit3.Mask.EditMask = StringTable.GetString(399746)
        Me.RepositoryItemTextEdit3.Mask.MaskType = CType(EmbeddedData.ReadInt32(98984), DevExpress.XtraEditors.Mask.MaskType)
        Me.RepositoryItemTextEdit3.Name = StringTable.GetString(25956)
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = EmbeddedData.ReadInt32(98988) <> 0
        Me.RepositoryItemTextEdit1.Name = StringTable.GetString(26799)
        Me.RepositoryItemTextEdit1.PasswordChar = ChrW(EmbeddedData.ReadInt32(98992))
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = EmbeddedData.ReadInt32(98996) <> 0
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(99008), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(99020), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemDateEdit1.Name = StringTable.GetString(264115)
        '
        'RepositoryItemTextEdit8
        '
        Me.RepositoryItemTextEdit8.AutoHeight = EmbeddedData.ReadInt32(99024) <> 0
        Me.RepositoryItemTextEdit8.Mask.EditMask = StringTable.GetString(356722)
        Me.RepositoryItemTextEdit8.Mask.MaskType = CType(EmbeddedData.ReadInt32(99028), DevExpress.XtraEditors.Mask.MaskType)
        Me.RepositoryItemTextEdit8.Name = StringTable.GetString(399863)
        '
        'CategoryRow1
        '
        Me.CategoryRow1.Height = EmbeddedData.ReadInt32(99032)
        Me.CategoryRow1.Name = StringTable.GetString(399912)
        Me.CategoryRow1.Properties.Caption = StringTable.GetString(399943)
        '
        'EditorRow1
        '
        Me.EditorRow1.Height = EmbeddedData.ReadInt32(99036)
        Me.EditorRow1.Name = StringTable.GetString(399976)
        Me.EditorRow1.Properties.Caption = StringTable.GetString(367301)
        Me.EditorRow1.Properties.FieldName = StringTable.GetString(85717)
        Me.EditorRow1.Properties.RowEdit = Me.RepositoryItemPictureEdit1
        '
        'EditorRow2
        '
        Me.EditorRow2.Name = StringTable.GetString(399991)
        Me.EditorRow2.Properties.AllowEdit = EmbeddedData.ReadInt32(99040) <> 0
        Me.EditorRow2.Properties.Caption = StringTable.GetString(30026)
        Me.EditorRow2.Properties.FieldName = StringTable.GetString(19811)
        Me.EditorRow2.Properties.[ReadOnly] = New Boolean?(EmbeddedData.ReadInt32(99044) <> 0)
        '
        'EditorRow3
        '
        Me.EditorRow3.Name = StringTable.GetString(400012)
        Me.EditorRow3.Properties.AllowEdit = EmbeddedData.ReadInt32(99048) <> 0
        Me.EditorRow3.Properties.Caption = StringTable.GetString(400035)
        Me.EditorRow3.Properties.FieldName = StringTable.GetString(18382)
        Me.EditorRow3.Properties.[ReadOnly] = New Boolean?(EmbeddedData.ReadInt32(99052) <> 0)
        Me.EditorRow3.Properties.RowEdit = Me.RepositoryItemTextEdit8
        '
        'EditorRow4
        '
        Me.EditorRow4.Name = StringTable.GetString(400060)
        Me.EditorRow4.Properties.AllowEdit = EmbeddedData.ReadInt32(99056) <> 0
        Me.EditorRow4.Properties.Caption = StringTable.GetString(19829)
        Me.EditorRow4.Properties.FieldName = StringTable.GetString(399550)
        Me.EditorRow4.Properties.RowEdit = Me.RepositoryItemSearchLookUpEdit3
        '
        'EditorRow5
        '
        Me.EditorRow5.Name = StringTable.GetString(400079)
        Me.EditorRow5.Properties.AllowEdit = EmbeddedData.ReadInt32(99060) <> 0
        Me.EditorRow5.Properties.Caption = StringTable.GetString(400096)
        Me.EditorRow5.Properties.FieldName = StringTable.GetString(263374)
        Me.EditorRow5.Properties.RowEdit = Me.RepositoryItemSearchLookUpEdit7
        '
        'EditorRow6
        '
        Me.EditorRow6.Name = StringTable.GetString(400107)
        Me.EditorRow6.Properties.AllowEdit = EmbeddedData.ReadInt32(99064) <> 0
        Me.EditorRow6.Properties.Caption = StringTable.GetString(356570)
        Me.EditorRow6.Properties.FieldName = StringTable.GetString(85392)
        '
        'EditorRow7
        '
        Me.EditorRow7.Name = StringTable.GetString(400128)
        Me.EditorRow7.Properties.AllowEdit = EmbeddedData.ReadInt32(99068) <> 0
        Me.EditorRow7.Properties.Caption = StringTable.GetString(400149)
        Me.EditorRow7.Properties.FieldName = StringTable.GetString(263342)
        '
        'EditorRow8
        '
        Me.EditorRow8.Name = StringTable.GetString(400166)
        Me.EditorRow8.Properties.AllowEdit = EmbeddedData.ReadInt32(99072) <> 0
        Me.EditorRow8.Properties.Caption = StringTable.GetString(400195)
        Me.EditorRow8.Properties.FieldName = StringTable.GetString(400232)
        Me.EditorRow8.Properties.RowEdit = Me.RepositoryItemDateEdit1
        '
        'EditorRow9
        '
        Me.EditorRow9.Name = StringTable.GetString(400265)
        Me.EditorRow9.Properties.AllowEdit = EmbeddedData.ReadInt32(99076) <> 0
        Me.EditorRow9.Properties.Caption = StringTable.GetString(400288)
        Me.EditorRow9.Properties.FieldName = StringTable.GetString(272907)
        Me.EditorRow9.Properties.RowEdit = Me.RepositoryItemDateEdit1
        '
        'EditorRow10
        '
        Me.EditorRow10.Name = StringTable.GetString(400317)
        Me.EditorRow10.Properties.AllowEdit = EmbeddedData.ReadInt32(99080) <> 0
        Me.EditorRow10.Properties.Caption = StringTable.GetString(356587)
        Me.EditorRow10.Properties.FieldName = StringTable.GetString(357590)
        Me.EditorRow10.Properties.RowEdit = Me.RepositoryItemDateEdit1
        Me.EditorRow10.Properties.UnboundType = CType(EmbeddedData.ReadInt32(99084), DevExpress.Data.UnboundColumnType)
        '
        'CategoryRow2
        '
        Me.CategoryRow2.Name = StringTable.GetString(400334)
        Me.CategoryRow2.Properties.Caption = StringTable.GetString(400361)
        '
        'EditorRow11
        '
        Me.EditorRow11.Name = StringTable.GetString(400394)
        Me.EditorRow11.Properties.Caption = StringTable.GetString(23002)
        Me.EditorRow11.Properties.FieldName = StringTable.GetString(23002)
        '
        'EditorRow12
        '
        Me.EditorRow12.Name = StringTable.GetString(400411)
        Me.EditorRow12.Properties.Caption = StringTable.GetString(400428)
        Me.EditorRow12.Properties.FieldName = StringTable.GetString(400451)
        '
        'EditorRow13
        '
        Me.EditorRow13.Name = StringTable.GetString(400462)
        Me.EditorRow13.Properties.Caption = StringTable.GetString(30144)
        Me.EditorRow13.Properties.FieldName = StringTable.GetString(30169)
        '
        'EditorRow14
        '
        Me.EditorRow14.Name = StringTable.GetString(400475)
        Me.EditorRow14.Properties.Caption = StringTable.GetString(30091)
        Me.EditorRow14.Properties.FieldName = StringTable.GetString(30106)
        Me.EditorRow14.Properties.RowEdit = Me.RepositoryItemTextEdit3
        '
        'EditorRow15
        '
        Me.EditorRow15.Name = StringTable.GetString(400494)
        Me.EditorRow15.Properties.Caption = StringTable.GetString(400517)
        Me.EditorRow15.Properties.FieldName = StringTable.GetString(100811)
        Me.EditorRow15.Properties.RowEdit = Me.RepositoryItemTextEdit1
        '
        'EditorRow16
        '
        Me.EditorRow16.Name = StringTable.GetString(400536)
        Me.EditorRow16.Properties.Caption = StringTable.GetString(400555)
        Me.EditorRow16.Properties.FieldName = StringTable.GetString(400568)
        Me.EditorRow16.Visible = EmbeddedData.ReadInt32(99088) <> 0
        '
        'XtraOpenFileDialog1
        '
        Me.XtraOpenFileDialog1.FileName = StringTable.GetString(33541)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(EmbeddedData.ReadInt32(99092), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(99096), EmbeddedData.ReadInt32(99100))
        Me.SimpleButton1.Name = StringTable.GetString(23565)
        Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99104), EmbeddedData.ReadInt32(99108))
        Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(99112)
        Me.SimpleButton1.Text = StringTable.GetString(23584)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType(EmbeddedData.ReadInt32(99116), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = CType(EmbeddedData.ReadInt32(99120), System.Windows.Forms.DialogResult)
        Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(99124), EmbeddedData.ReadInt32(99128))
        Me.SimpleButton2.Name = StringTable.GetString(57395)
        Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99132), EmbeddedData.ReadInt32(99136))
        Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(99140)
        Me.SimpleButton2.Text = StringTable.GetString(57412)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(99144), EmbeddedData.ReadInt32(99148))
        Me.XtraTabControl1.Name = StringTable.GetString(23597)
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99152), EmbeddedData.ReadInt32(99156))
        Me.XtraTabControl1.TabIndex = EmbeddedData.ReadInt32(99160)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.VGridControl1)
        Me.XtraTabPage1.Name = StringTable.GetString(100828)
        Me.XtraTabPage1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99180), EmbeddedData.ReadInt32(99184))
        Me.XtraTabPage1.Text = StringTable.GetString(400583)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = StringTable.GetString(100965)
        Me.XtraTabPage2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99188), EmbeddedData.ReadInt32(99192))
        Me.XtraTabPage2.Text = StringTable.GetString(400620)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType(EmbeddedData.ReadInt32(99196), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject(StringTable.GetString(400663)), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(99200), EmbeddedData.ReadInt32(99204))
        Me.SimpleButton3.Name = StringTable.GetString(400720)
        Me.SimpleButton3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99208), EmbeddedData.ReadInt32(99212))
        Me.SimpleButton3.TabIndex = EmbeddedData.ReadInt32(99216)
        Me.SimpleButton3.Text = StringTable.GetString(341941)
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(EmbeddedData.ReadInt32(99220), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(99224), EmbeddedData.ReadInt32(99228))
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = StringTable.GetString(29013)
        Me.GridControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99232), EmbeddedData.ReadInt32(99236))
        Me.GridControl1.TabIndex = EmbeddedData.ReadInt32(99240)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = StringTable.GetString(13958)
        Me.GridView1.OptionsView.ColumnAutoWidth = EmbeddedData.ReadInt32(99252) <> 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridControl2)
        Me.XtraTabPage3.Name = StringTable.GetString(101186)
        Me.XtraTabPage3.PageVisible = EmbeddedData.ReadInt32(99256) <> 0
        Me.XtraTabPage3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99260), EmbeddedData.ReadInt32(99264))
        Me.XtraTabPage3.Text = StringTable.GetString(400739)
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(EmbeddedData.ReadInt32(99268), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(99272), EmbeddedData.ReadInt32(99276))
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = StringTable.GetString(400782)
        Me.GridControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99280), EmbeddedData.ReadInt32(99284))
        Me.GridControl2.TabIndex = EmbeddedData.ReadInt32(99288)
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = StringTable.GetString(27249)
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(99300), EmbeddedData.ReadInt32(99304))
        Me.SimpleButton4.Name = StringTable.GetString(400807)
        Me.SimpleButton4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(99308), EmbeddedData.ReadInt32(99312))
        Me.SimpleButton4.TabIndex = EmbeddedData.ReadInt32(99316)
        Me.SimpleButton4.Text = StringTable.GetString(400836)
        Me.SimpleButton4.Visible = EmbeddedData.ReadInt32(99320) <> 0
        '
        'PersonnelEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(99324), EmbeddedData.ReadSingle(99328))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(99332), System.Windows.Forms.AutoScaleMode)
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(99336), EmbeddedData.ReadInt32(99340))
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(99344), System.Windows.Forms.FormBorderStyle)
        Me.Name = StringTable.GetString(400863)
        Me.StartPosition = CType(EmbeddedData.ReadInt32(99348), System.Windows.Forms.FormStartPosition)
        Me.Text = StringTable.GetString(400886)
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(EmbeddedData.ReadInt32(99352) <> 0)
        CType(Me.RepositoryItemSearchLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit7View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(EmbeddedData.ReadInt32(99356) <> 0)
        Me.XtraTabPage1.ResumeLayout(EmbeddedData.ReadInt32(99360) <> 0)
        Me.XtraTabPage2.ResumeLayout(EmbeddedData.ReadInt32(99364) <> 0)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(EmbeddedData.ReadInt32(99368) <> 0)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(EmbeddedData.ReadInt32(99372) <> 0)

        Me.RecordPanel = Me.VGridControl1
        Me.PermissionControl = Me.VGridControl1
        Me.DetailGridView = Me.VGridControl1
        Me.ValueColumn = Me.EditorRow1
        Me.NameEdit = Me.EditorRow2
        Me.CodeEdit = Me.EditorRow3
        Me.RecordControl = Me.EditorRow3
        Me.TextEdit1 = Me.EditorRow4
        Me.TextEdit2 = Me.EditorRow5
        Me.TextEdit3 = Me.EditorRow6
        Me.TextEdit4 = Me.EditorRow7
        Me.DateEdit1 = Me.EditorRow8
        Me.DateEdit2 = Me.EditorRow9
        Me.DateEdit3 = Me.EditorRow10
        Me.TextEdit5 = Me.EditorRow11
        Me.TextEdit6 = Me.EditorRow12
        Me.TextEdit7 = Me.EditorRow13
        Me.TextEdit8 = Me.EditorRow14
        Me.NoteEdit = Me.EditorRow15
        Me.Edit01 = Me.EditorRow1
        Me.Edit02 = Me.EditorRow2
        Me.Edit03 = Me.EditorRow3
        Me.Edit04 = Me.EditorRow4
        Me.Edit05 = Me.EditorRow5
        Me.Edit06 = Me.EditorRow6
        Me.Edit07 = Me.EditorRow7
        Me.Edit08 = Me.EditorRow15
        Me.Edit09 = Me.EditorRow9
        Me.Edit10 = Me.EditorRow10
        Me.Edit11 = Me.EditorRow11
        Me.Edit12 = Me.EditorRow12
        Me.Edit13 = Me.EditorRow13
        Me.Edit14 = Me.EditorRow14
        Me.Edit15 = Me.EditorRow15
        Me.Edit16 = Me.EditorRow16
        Me.LookUpEdit1 = Me.RepositoryItemSearchLookUpEdit3
        Me.LookUpEdit2 = Me.RepositoryItemSearchLookUpEdit7
        Me.DetailLookUpEdit = Me.RepositoryItemSearchLookUpEdit7
        Me.CheckEdit1 = Me.MenuItem36
        Me.CheckEdit2 = Me.MenuItem35
        Me.DeleteButton = Me.MenuItem36
        Me.CloseButton = Me.SimpleButton2
        Me.InputDialog = Me.XtraOpenFileDialog1
        AddHandler Me.Load, AddressOf Me.CheckAccessOnLoad
        AddHandler Me.SimpleButton1.Click, AddressOf Me.OkButton_Click
        AddHandler Me.SimpleButton2.Click, AddressOf Me.HandleCloseClick
        AddHandler Me.SimpleButton4.Click, AddressOf Me.OnDeletePersonnelClick
        AddHandler Me.MenuItem35.Click, AddressOf Me.OnLoadPhotoClick
        AddHandler Me.MenuItem36.Click, AddressOf Me.OnDeletePhotoClick
        AddHandler Me.RepositoryItemSearchLookUpEdit3.EditValueChanged, AddressOf Me.OnLookupEditValueChanged

    End Sub

End Class
