<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm2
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportForm2))
        Me.DetailView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColumnNine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnSeventeen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnTen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnEleven = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnFourteen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnFifteen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnSixteen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnTwelve = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnThirteen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MainGrid = New DevExpress.XtraGrid.GridControl()
        Me.ItemsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColumnOne = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnTwo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnThree = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnFour = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnFive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnSix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnSeven = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnEight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RemarksEditor = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.NotesEditor = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.FilterGroup = New DevExpress.XtraEditors.GroupControl()
        Me.PrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ListButton = New DevExpress.XtraEditors.SimpleButton()
        Me.EndDate = New DevExpress.XtraEditors.DateEdit()
        Me.StartDate = New DevExpress.XtraEditors.DateEdit()
        Me.DateLabel = New DevExpress.XtraEditors.LabelControl()
        CType(Me.DetailView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemarksEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterGroup.SuspendLayout()
        CType(Me.EndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DetailView
        '
        Me.DetailView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColumnNine, Me.ColumnSeventeen, Me.ColumnTen, Me.ColumnEleven, Me.ColumnFourteen, Me.ColumnFifteen, Me.ColumnSixteen, Me.ColumnTwelve, Me.ColumnThirteen})
        Me.DetailView.GridControl = Me.MainGrid
        Me.DetailView.Name = "GridView2"
        Me.DetailView.OptionsBehavior.Editable = False
        Me.DetailView.OptionsFind.AlwaysVisible = True
        Me.DetailView.OptionsView.ColumnAutoWidth = False
        Me.DetailView.OptionsView.ShowFooter = True
        Me.DetailView.OptionsView.ShowGroupPanel = False
        Me.DetailView.ViewCaption = ResourceStrings2.GetString2(472180)
        '
        'ColumnNine
        '
        Me.ColumnNine.Caption = ResourceStrings2.GetString2(20649)
        Me.ColumnNine.FieldName = ResourceStrings2.GetString2(20649)
        Me.ColumnNine.Name = ResourceStrings2.GetString2(26776)
        '
        'ColumnSeventeen
        '
        Me.ColumnSeventeen.Caption = ResourceStrings2.GetString2(472231)
        Me.ColumnSeventeen.FieldName = "BRUT_AGIRLIK"
        Me.ColumnSeventeen.Name = "GridColumn17"
        Me.ColumnSeventeen.Visible = True
        Me.ColumnSeventeen.VisibleIndex = 11
        '
        'ColumnTen
        '
        Me.ColumnTen.Caption = ResourceStrings2.GetString2(20593)
        Me.ColumnTen.FieldName = ResourceStrings2.GetString2(20593)
        Me.ColumnTen.Name = ResourceStrings2.GetString2(26645)
        Me.ColumnTen.Visible = True
        Me.ColumnTen.VisibleIndex = EmbeddedData.ReadInt32(132500)
        '
        'ColumnEleven
        '
        Me.ColumnEleven.Caption = ResourceStrings2.GetString2(16732)
        Me.ColumnEleven.FieldName = ResourceStrings2.GetString2(16747)
        Me.ColumnEleven.Name = ResourceStrings2.GetString2(28202)
        Me.ColumnEleven.Visible = True
        Me.ColumnEleven.VisibleIndex = EmbeddedData.ReadInt32(132508)
        '
        'ColumnFourteen
        '
        Me.ColumnFourteen.Caption = ResourceStrings2.GetString2(16783)
        Me.ColumnFourteen.FieldName = ResourceStrings2.GetString2(16806)
        Me.ColumnFourteen.Name = ResourceStrings2.GetString2(30001)
        Me.ColumnFourteen.Visible = True
        Me.ColumnFourteen.VisibleIndex = EmbeddedData.ReadInt32(132516)
        '
        'ColumnFifteen
        '
        Me.ColumnFifteen.Caption = ResourceStrings2.GetString2(16850)
        Me.ColumnFifteen.FieldName = ResourceStrings2.GetString2(16869)
        Me.ColumnFifteen.Name = ResourceStrings2.GetString2(30066)
        Me.ColumnFifteen.Visible = True
        Me.ColumnFifteen.VisibleIndex = EmbeddedData.ReadInt32(132524)
        '
        'ColumnSixteen
        '
        Me.ColumnSixteen.Caption = ResourceStrings2.GetString2(16911)
        Me.ColumnSixteen.FieldName = ResourceStrings2.GetString2(472256)
        Me.ColumnSixteen.Name = ResourceStrings2.GetString2(30119)
        Me.ColumnSixteen.Visible = True
        Me.ColumnSixteen.VisibleIndex = EmbeddedData.ReadInt32(132532)
        '
        'ColumnTwelve
        '
        Me.ColumnTwelve.Caption = ResourceStrings2.GetString2(25916)
        Me.ColumnTwelve.FieldName = ResourceStrings2.GetString2(452324)
        Me.ColumnTwelve.Name = ResourceStrings2.GetString2(28037)
        Me.ColumnTwelve.Visible = True
        Me.ColumnTwelve.VisibleIndex = EmbeddedData.ReadInt32(132540)
        '
        'ColumnThirteen
        '
        Me.ColumnThirteen.Caption = ResourceStrings2.GetString2(60493)
        Me.ColumnThirteen.FieldName = ResourceStrings2.GetString2(60493)
        Me.ColumnThirteen.Name = ResourceStrings2.GetString2(29857)
        Me.ColumnThirteen.Visible = True
        Me.ColumnThirteen.VisibleIndex = EmbeddedData.ReadInt32(132548)
        '
        'MainGrid
        '
        Me.MainGrid.Anchor = CType(EmbeddedData.ReadInt32(132552), System.Windows.Forms.AnchorStyles)
        GridLevelNode1.LevelTemplate = Me.DetailView
        GridLevelNode1.RelationName = "Level1"
        Me.MainGrid.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.MainGrid.Location = New System.Drawing.Point(8, 68)
        Me.MainGrid.MainView = Me.ItemsView
        Me.MainGrid.Name = "GridControl1"
        Me.MainGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.NotesEditor, Me.RemarksEditor})
        Me.MainGrid.Size = New System.Drawing.Size(1025, 407)
        Me.MainGrid.TabIndex = 3
        Me.MainGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ItemsView, Me.DetailView})
        '
        'ItemsView
        '
        Me.ItemsView.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(132608), EmbeddedData.ReadInt32(132612), EmbeddedData.ReadInt32(132616))
        Me.ItemsView.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ItemsView.ColumnPanelRowHeight = EmbeddedData.ReadInt32(132624)
        Me.ItemsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColumnOne, Me.ColumnTwo, Me.ColumnThree, Me.ColumnFour, Me.ColumnFive, Me.ColumnSix, Me.ColumnSeven, Me.ColumnEight})
        Me.ItemsView.GridControl = Me.MainGrid
        Me.ItemsView.Name = "GridView1"
        Me.ItemsView.OptionsBehavior.ReadOnly = True
        Me.ItemsView.OptionsFind.AlwaysVisible = True
        Me.ItemsView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ItemsView.OptionsView.ColumnAutoWidth = False
        Me.ItemsView.OptionsView.RowAutoHeight = True
        Me.ItemsView.OptionsView.ShowFooter = True
        Me.ItemsView.OptionsView.ShowGroupPanel = False
        Me.ItemsView.RowHeight = EmbeddedData.ReadInt32(132692)
        Me.ItemsView.ViewCaption = ResourceStrings2.GetString2(2334)
        '
        'ColumnOne
        '
        Me.ColumnOne.Caption = ResourceStrings2.GetString2(20649)
        Me.ColumnOne.FieldName = ResourceStrings2.GetString2(463220)
        Me.ColumnOne.Name = ResourceStrings2.GetString2(16760)
        '
        'ColumnTwo
        '
        Me.ColumnTwo.Caption = ResourceStrings2.GetString2(20593)
        Me.ColumnTwo.FieldName = ResourceStrings2.GetString2(20593)
        Me.ColumnTwo.Name = ResourceStrings2.GetString2(16827)
        Me.ColumnTwo.Visible = True
        Me.ColumnTwo.VisibleIndex = EmbeddedData.ReadInt32(132700)
        '
        'ColumnThree
        '
        Me.ColumnThree.Caption = ResourceStrings2.GetString2(16732)
        Me.ColumnThree.FieldName = ResourceStrings2.GetString2(463225)
        Me.ColumnThree.Name = ResourceStrings2.GetString2(16888)
        Me.ColumnThree.Visible = True
        Me.ColumnThree.VisibleIndex = EmbeddedData.ReadInt32(132708)
        '
        'ColumnFour
        '
        Me.ColumnFour.Caption = ResourceStrings2.GetString2(26064)
        Me.ColumnFour.FieldName = ResourceStrings2.GetString2(105674)
        Me.ColumnFour.Name = ResourceStrings2.GetString2(16955)
        Me.ColumnFour.Visible = True
        Me.ColumnFour.VisibleIndex = EmbeddedData.ReadInt32(132716)
        '
        'ColumnFive
        '
        Me.ColumnFive.Caption = ResourceStrings2.GetString2(422194)
        Me.ColumnFive.FieldName = ResourceStrings2.GetString2(422225)
        Me.ColumnFive.Name = ResourceStrings2.GetString2(25933)
        Me.ColumnFive.Visible = True
        Me.ColumnFive.VisibleIndex = EmbeddedData.ReadInt32(132724)
        '
        'ColumnSix
        '
        Me.ColumnSix.Caption = ResourceStrings2.GetString2(415242)
        Me.ColumnSix.FieldName = ResourceStrings2.GetString2(452292)
        Me.ColumnSix.Name = ResourceStrings2.GetString2(26014)
        Me.ColumnSix.Visible = True
        Me.ColumnSix.VisibleIndex = EmbeddedData.ReadInt32(132732)
        '
        'ColumnSeven
        '
        Me.ColumnSeven.Caption = ResourceStrings2.GetString2(472279)
        Me.ColumnSeven.FieldName = ResourceStrings2.GetString2(463234)
        Me.ColumnSeven.Name = ResourceStrings2.GetString2(26622)
        '
        'ColumnEight
        '
        Me.ColumnEight.AppearanceCell.Options.UseTextOptions = True
        Me.ColumnEight.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ColumnEight.AppearanceHeader.Options.UseTextOptions = True
        Me.ColumnEight.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ColumnEight.Caption = ResourceStrings2.GetString2(25916)
        Me.ColumnEight.ColumnEdit = Me.RemarksEditor
        Me.ColumnEight.FieldName = ResourceStrings2.GetString2(472322)
        Me.ColumnEight.Name = ResourceStrings2.GetString2(26706)
        Me.ColumnEight.Visible = True
        Me.ColumnEight.VisibleIndex = EmbeddedData.ReadInt32(132756)
        '
        'RemarksEditor
        '
        Me.RemarksEditor.Appearance.Options.UseTextOptions = True
        Me.RemarksEditor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RemarksEditor.Name = "RepositoryItemMemoEdit2"
        '
        'NotesEditor
        '
        Me.NotesEditor.Name = "RepositoryItemMemoEdit1"
        '
        'FilterGroup
        '
        Me.FilterGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilterGroup.BorderStyle = CType(EmbeddedData.ReadInt32(132772), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.FilterGroup.Controls.Add(Me.PrintButton)
        Me.FilterGroup.Controls.Add(Me.ListButton)
        Me.FilterGroup.Controls.Add(Me.EndDate)
        Me.FilterGroup.Controls.Add(Me.StartDate)
        Me.FilterGroup.Controls.Add(Me.DateLabel)
        Me.FilterGroup.Location = New System.Drawing.Point(8, 6)
        Me.FilterGroup.Name = "GroupControl1"
        Me.FilterGroup.Size = New System.Drawing.Size(1025, 51)
        Me.FilterGroup.TabIndex = 1
        Me.FilterGroup.Text = "GroupControl1"
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType(EmbeddedData.ReadInt32(132796), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.ImageOptions.Image = CType(resources.GetObject(ResourceStrings2.GetString2(400663)), System.Drawing.Image)
        Me.PrintButton.Location = New System.Drawing.Point(883, 13)
        Me.PrintButton.Name = "CmdYazdır"
        Me.PrintButton.Size = New System.Drawing.Size(137, 23)
        Me.PrintButton.TabIndex = 78
        Me.PrintButton.Text = "Yazdır"
        '
        'ListButton
        '
        Me.ListButton.Location = New System.Drawing.Point(740, 13)
        Me.ListButton.Name = "CmdListele"
        Me.ListButton.Size = New System.Drawing.Size(137, 23)
        Me.ListButton.TabIndex = 78
        Me.ListButton.Text = "Listele"
        '
        'EndDate
        '
        Me.EndDate.EditValue = Nothing
        Me.EndDate.Location = New System.Drawing.Point(510, 14)
        Me.EndDate.Name = "DateEdit2"
        Me.EndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDate.Size = New System.Drawing.Size(224, 20)
        Me.EndDate.TabIndex = 77
        '
        'StartDate
        '
        Me.StartDate.EditValue = Nothing
        Me.StartDate.Location = New System.Drawing.Point(232, 14)
        Me.StartDate.Name = "DateEdit1"
        Me.StartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDate.Size = New System.Drawing.Size(280, 20)
        Me.StartDate.TabIndex = 77
        '
        'DateLabel
        '
        Me.DateLabel.Location = New System.Drawing.Point(28, 17)
        Me.DateLabel.Name = "LabelControl1"
        Me.DateLabel.Size = New System.Drawing.Size(67, 13)
        Me.DateLabel.TabIndex = 2
        Me.DateLabel.Text = "Tarih Aralığı"
        '
        'ReportForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(132948), EmbeddedData.ReadSingle(132952))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(132956), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(1041, 481)
        Me.Controls.Add(Me.FilterGroup)
        Me.Controls.Add(Me.MainGrid)
        Me.Name = "Gonderen_Siparisler_Listesi"
        Me.Text = "Gönderilen Siparişler"
        CType(Me.DetailView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemarksEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterGroup.ResumeLayout(False)
        Me.FilterGroup.PerformLayout()
        CType(Me.EndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ItemsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NotesEditor As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents DetailView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnOne As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTwo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnThree As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSeven As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnEight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnNine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnEleven As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFourteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFifteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSixteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTwelve As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnThirteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RemarksEditor As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents ColumnSeventeen As DevExpress.XtraGrid.Columns.GridColumn
End Class
