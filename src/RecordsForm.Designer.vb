<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RecordsForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsForm))
        Dim repositoryItems As DevExpress.XtraEditors.Repository.RepositoryItem()
        Dim views As DevExpress.XtraGrid.Views.Base.BaseView()
        Dim columns As DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TenthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FirstColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EleventhColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SecondColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ThirdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TwelfthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FourthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FifthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ThirteenthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SixthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeventhColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EighthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NinthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MemoEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressBar = New DevExpress.XtraEditors.ProgressBarControl()
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl
        '
        Me.GridControl.Anchor = CType(EmbeddedData.ReadInt32(131456), System.Windows.Forms.AnchorStyles)
        Me.GridControl.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(131460), EmbeddedData.ReadInt32(131464))
        Me.GridControl.MainView = Me.GridView
        Me.GridControl.Name = ResourceStrings2.GetString2(29013)
        repositoryItems = New DevExpress.XtraEditors.Repository.RepositoryItem(EmbeddedData.ReadInt32(131468) - 1) {}
        repositoryItems(EmbeddedData.ReadInt32(131472)) = Me.MemoEdit
        Me.GridControl.RepositoryItems.AddRange(repositoryItems)
        Me.GridControl.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(131476), EmbeddedData.ReadInt32(131480))
        Me.GridControl.TabIndex = EmbeddedData.ReadInt32(131484)
        views = New DevExpress.XtraGrid.Views.Base.BaseView(EmbeddedData.ReadInt32(131488) - 1) {}
        views(EmbeddedData.ReadInt32(131492)) = Me.GridView
        Me.GridControl.ViewCollection.AddRange(views)
        '
        'GridView
        '
        Me.GridView.Appearance.FooterPanel.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131496), CType(EmbeddedData.ReadInt32(131500), System.Drawing.FontStyle))
        Me.GridView.Appearance.FooterPanel.Options.UseFont = EmbeddedData.ReadInt32(131504) <> 0
        Me.GridView.Appearance.HeaderPanel.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131508))
        Me.GridView.Appearance.HeaderPanel.FontSizeDelta = EmbeddedData.ReadInt32(131512)
        Me.GridView.Appearance.HeaderPanel.Options.UseFont = EmbeddedData.ReadInt32(131516) <> 0
        Me.GridView.Appearance.HeaderPanel.Options.UseTextOptions = EmbeddedData.ReadInt32(131520) <> 0
        Me.GridView.Appearance.HeaderPanel.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(131524), DevExpress.Utils.WordWrap)
        Me.GridView.Appearance.Row.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131528))
        Me.GridView.Appearance.Row.Options.UseFont = EmbeddedData.ReadInt32(131532) <> 0
        Me.GridView.ColumnPanelRowHeight = EmbeddedData.ReadInt32(131536)
        columns = New DevExpress.XtraGrid.Columns.GridColumn(EmbeddedData.ReadInt32(131540) - 1) {}
        columns(EmbeddedData.ReadInt32(131544)) = Me.TenthColumn
        columns(EmbeddedData.ReadInt32(131548)) = Me.FirstColumn
        columns(EmbeddedData.ReadInt32(131552)) = Me.EleventhColumn
        columns(EmbeddedData.ReadInt32(131556)) = Me.SecondColumn
        columns(EmbeddedData.ReadInt32(131560)) = Me.ThirdColumn
        columns(EmbeddedData.ReadInt32(131564)) = Me.TwelfthColumn
        columns(EmbeddedData.ReadInt32(131568)) = Me.FourthColumn
        columns(EmbeddedData.ReadInt32(131572)) = Me.FifthColumn
        columns(EmbeddedData.ReadInt32(131576)) = Me.ThirteenthColumn
        columns(EmbeddedData.ReadInt32(131580)) = Me.SixthColumn
        columns(EmbeddedData.ReadInt32(131584)) = Me.SeventhColumn
        columns(EmbeddedData.ReadInt32(131588)) = Me.EighthColumn
        columns(EmbeddedData.ReadInt32(131592)) = Me.NinthColumn
        Me.GridView.Columns.AddRange(columns)
        Me.GridView.GridControl = Me.GridControl
        Me.GridView.HorzScrollVisibility = CType(EmbeddedData.ReadInt32(131596), DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GridView.Name = ResourceStrings2.GetString2(13958)
        Me.GridView.OptionsBehavior.Editable = EmbeddedData.ReadInt32(131600) <> 0
        Me.GridView.OptionsCustomization.AllowColumnMoving = EmbeddedData.ReadInt32(131604) <> 0
        Me.GridView.OptionsCustomization.AllowFilter = EmbeddedData.ReadInt32(131608) <> 0
        Me.GridView.OptionsCustomization.AllowGroup = EmbeddedData.ReadInt32(131612) <> 0
        Me.GridView.OptionsSelection.MultiSelect = EmbeddedData.ReadInt32(131616) <> 0
        Me.GridView.OptionsView.ColumnHeaderAutoHeight = CType(EmbeddedData.ReadInt32(131620), DevExpress.Utils.DefaultBoolean)
        Me.GridView.OptionsView.RowAutoHeight = EmbeddedData.ReadInt32(131624) <> 0
        Me.GridView.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(131628) <> 0
        Me.GridView.OptionsView.ShowViewCaption = EmbeddedData.ReadInt32(131632) <> 0
        Me.GridView.RowHeight = EmbeddedData.ReadInt32(131636)
        Me.GridView.ViewCaption = ResourceStrings2.GetString2(452411)
        Me.GridView.ViewCaptionHeight = EmbeddedData.ReadInt32(131640)
        '
        'TenthColumn
        '
        Me.TenthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131644), CType(EmbeddedData.ReadInt32(131648), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131652), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131656)))
        Me.TenthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131660) <> 0
        Me.TenthColumn.Caption = ResourceStrings2.GetString2(29038)
        Me.TenthColumn.FieldName = ResourceStrings2.GetString2(471180)
        Me.TenthColumn.Name = ResourceStrings2.GetString2(26645)
        Me.TenthColumn.Visible = EmbeddedData.ReadInt32(131664) <> 0
        Me.TenthColumn.VisibleIndex = EmbeddedData.ReadInt32(131668)
        Me.TenthColumn.Width = EmbeddedData.ReadInt32(131672)
        '
        'FirstColumn
        '
        Me.FirstColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131676), CType(EmbeddedData.ReadInt32(131680), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131684), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131688)))
        Me.FirstColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131692) <> 0
        Me.FirstColumn.Caption = ResourceStrings2.GetString2(20649)
        Me.FirstColumn.FieldName = ResourceStrings2.GetString2(463220)
        Me.FirstColumn.Name = ResourceStrings2.GetString2(16760)
        Me.FirstColumn.Width = EmbeddedData.ReadInt32(131696)
        '
        'EleventhColumn
        '
        Me.EleventhColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131700), CType(EmbeddedData.ReadInt32(131704), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131708), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131712)))
        Me.EleventhColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131716) <> 0
        Me.EleventhColumn.Caption = ResourceStrings2.GetString2(471191)
        Me.EleventhColumn.FieldName = ResourceStrings2.GetString2(463225)
        Me.EleventhColumn.Name = ResourceStrings2.GetString2(28202)
        Me.EleventhColumn.Visible = EmbeddedData.ReadInt32(131720) <> 0
        Me.EleventhColumn.VisibleIndex = EmbeddedData.ReadInt32(131724)
        Me.EleventhColumn.Width = EmbeddedData.ReadInt32(131728)
        '
        'SecondColumn
        '
        Me.SecondColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131732), CType(EmbeddedData.ReadInt32(131736), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131740), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131744)))
        Me.SecondColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131748) <> 0
        Me.SecondColumn.Caption = ResourceStrings2.GetString2(471200)
        Me.SecondColumn.FieldName = ResourceStrings2.GetString2(20593)
        Me.SecondColumn.Name = ResourceStrings2.GetString2(16827)
        Me.SecondColumn.Visible = EmbeddedData.ReadInt32(131752) <> 0
        Me.SecondColumn.VisibleIndex = EmbeddedData.ReadInt32(131756)
        Me.SecondColumn.Width = EmbeddedData.ReadInt32(131760)
        '
        'ThirdColumn
        '
        Me.ThirdColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131764), CType(EmbeddedData.ReadInt32(131768), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131772), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131776)))
        Me.ThirdColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131780) <> 0
        Me.ThirdColumn.Caption = ResourceStrings2.GetString2(26064)
        Me.ThirdColumn.FieldName = ResourceStrings2.GetString2(105674)
        Me.ThirdColumn.Name = ResourceStrings2.GetString2(16888)
        Me.ThirdColumn.Visible = EmbeddedData.ReadInt32(131784) <> 0
        Me.ThirdColumn.VisibleIndex = EmbeddedData.ReadInt32(131788)
        Me.ThirdColumn.Width = EmbeddedData.ReadInt32(131792)
        '
        'TwelfthColumn
        '
        Me.TwelfthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131796), CType(EmbeddedData.ReadInt32(131800), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131804), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131808)))
        Me.TwelfthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131812) <> 0
        Me.TwelfthColumn.Caption = ResourceStrings2.GetString2(415242)
        Me.TwelfthColumn.FieldName = ResourceStrings2.GetString2(452292)
        Me.TwelfthColumn.Name = ResourceStrings2.GetString2(28037)
        Me.TwelfthColumn.Visible = EmbeddedData.ReadInt32(131816) <> 0
        Me.TwelfthColumn.VisibleIndex = EmbeddedData.ReadInt32(131820)
        Me.TwelfthColumn.Width = EmbeddedData.ReadInt32(131824)
        '
        'FourthColumn
        '
        Me.FourthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131828), CType(EmbeddedData.ReadInt32(131832), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131836), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131840)))
        Me.FourthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131844) <> 0
        Me.FourthColumn.Caption = ResourceStrings2.GetString2(200748)
        Me.FourthColumn.FieldName = ResourceStrings2.GetString2(422225)
        Me.FourthColumn.Name = ResourceStrings2.GetString2(16955)
        Me.FourthColumn.Visible = EmbeddedData.ReadInt32(131848) <> 0
        Me.FourthColumn.VisibleIndex = EmbeddedData.ReadInt32(131852)
        Me.FourthColumn.Width = EmbeddedData.ReadInt32(131856)
        '
        'FifthColumn
        '
        Me.FifthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(127368), EmbeddedData.ReadSingle(131860), CType(EmbeddedData.ReadInt32(131864), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(131868), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(131872)))
        Me.FifthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131876) <> 0
        Me.FifthColumn.Caption = ResourceStrings2.GetString2(25916)
        Me.FifthColumn.FieldName = ResourceStrings2.GetString2(452324)
        Me.FifthColumn.Name = ResourceStrings2.GetString2(25933)
        Me.FifthColumn.Visible = EmbeddedData.ReadInt32(131880) <> 0
        Me.FifthColumn.VisibleIndex = EmbeddedData.ReadInt32(131884)
        Me.FifthColumn.Width = EmbeddedData.ReadInt32(131888)
        '
        'ThirteenthColumn
        '
        Me.ThirteenthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131892))
        Me.ThirteenthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131896) <> 0
        Me.ThirteenthColumn.Caption = ResourceStrings2.GetString2(471225)
        Me.ThirteenthColumn.FieldName = ResourceStrings2.GetString2(471225)
        Me.ThirteenthColumn.Name = ResourceStrings2.GetString2(29857)
        '
        'SixthColumn
        '
        Me.SixthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131900))
        Me.SixthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131904) <> 0
        Me.SixthColumn.Caption = ResourceStrings2.GetString2(471234)
        Me.SixthColumn.FieldName = ResourceStrings2.GetString2(471234)
        Me.SixthColumn.Name = ResourceStrings2.GetString2(26014)
        '
        'SeventhColumn
        '
        Me.SeventhColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131908))
        Me.SeventhColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131912) <> 0
        Me.SeventhColumn.Caption = ResourceStrings2.GetString2(471243)
        Me.SeventhColumn.FieldName = ResourceStrings2.GetString2(471243)
        Me.SeventhColumn.Name = ResourceStrings2.GetString2(26622)
        '
        'EighthColumn
        '
        Me.EighthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131916))
        Me.EighthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131920) <> 0
        Me.EighthColumn.Caption = ResourceStrings2.GetString2(471252)
        Me.EighthColumn.FieldName = ResourceStrings2.GetString2(471252)
        Me.EighthColumn.Name = ResourceStrings2.GetString2(26706)
        Me.EighthColumn.Width = EmbeddedData.ReadInt32(131924)
        '
        'NinthColumn
        '
        Me.NinthColumn.AppearanceCell.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131928))
        Me.NinthColumn.AppearanceCell.Options.UseFont = EmbeddedData.ReadInt32(131932) <> 0
        Me.NinthColumn.AppearanceCell.Options.UseTextOptions = EmbeddedData.ReadInt32(131936) <> 0
        Me.NinthColumn.AppearanceCell.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(131940), DevExpress.Utils.VertAlignment)
        Me.NinthColumn.Caption = ResourceStrings2.GetString2(471269)
        Me.NinthColumn.ColumnEdit = Me.MemoEdit
        Me.NinthColumn.FieldName = ResourceStrings2.GetString2(471300)
        Me.NinthColumn.Name = ResourceStrings2.GetString2(26776)
        Me.NinthColumn.Visible = EmbeddedData.ReadInt32(131944) <> 0
        Me.NinthColumn.VisibleIndex = EmbeddedData.ReadInt32(131948)
        Me.NinthColumn.Width = EmbeddedData.ReadInt32(131952)
        '
        'MemoEdit
        '
        Me.MemoEdit.Appearance.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(131956), EmbeddedData.ReadInt32(131960), EmbeddedData.ReadInt32(131964))
        Me.MemoEdit.Appearance.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(131968), CType(EmbeddedData.ReadInt32(131972), System.Drawing.FontStyle))
        Me.MemoEdit.Appearance.Options.UseBackColor = EmbeddedData.ReadInt32(131976) <> 0
        Me.MemoEdit.Appearance.Options.UseFont = EmbeddedData.ReadInt32(131980) <> 0
        Me.MemoEdit.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(131984) <> 0
        Me.MemoEdit.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(131988), DevExpress.Utils.VertAlignment)
        Me.MemoEdit.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(131992), DevExpress.Utils.WordWrap)
        Me.MemoEdit.Name = ResourceStrings2.GetString2(345799)
        Me.MemoEdit.ReadOnly = EmbeddedData.ReadInt32(131996) <> 0
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType(EmbeddedData.ReadInt32(132000), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(132004), EmbeddedData.ReadInt32(132008))
        Me.SaveButton.Name = ResourceStrings2.GetString2(23565)
        Me.SaveButton.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(132012), EmbeddedData.ReadInt32(132016))
        Me.SaveButton.TabIndex = EmbeddedData.ReadInt32(132020)
        Me.SaveButton.Text = ResourceStrings2.GetString2(23584)
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType(EmbeddedData.ReadInt32(132024), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(132028), EmbeddedData.ReadInt32(132032))
        Me.CancelButton.Name = ResourceStrings2.GetString2(126727)
        Me.CancelButton.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(132036), EmbeddedData.ReadInt32(132040))
        Me.CancelButton.TabIndex = EmbeddedData.ReadInt32(132044)
        Me.CancelButton.Text = ResourceStrings2.GetString2(33425)
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = CType(EmbeddedData.ReadInt32(132048), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.ImageOptions.Image = CType(resources.GetObject(ResourceStrings2.GetString2(471317)), System.Drawing.Image)
        Me.RefreshButton.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(132052), EmbeddedData.ReadInt32(132056))
        Me.RefreshButton.Name = ResourceStrings2.GetString2(53272)
        Me.RefreshButton.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(132060), EmbeddedData.ReadInt32(132064))
        Me.RefreshButton.TabIndex = EmbeddedData.ReadInt32(132068)
        Me.RefreshButton.Text = ResourceStrings2.GetString2(471382)
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = CType(EmbeddedData.ReadInt32(132072), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(132076), EmbeddedData.ReadInt32(132080))
        Me.ProgressBar.Name = ResourceStrings2.GetString2(95908)
        Me.ProgressBar.Properties.ShowTitle = EmbeddedData.ReadInt32(132084) <> 0
        Me.ProgressBar.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(132088), EmbeddedData.ReadInt32(132092))
        Me.ProgressBar.TabIndex = EmbeddedData.ReadInt32(132096)
        Me.ProgressBar.Visible = EmbeddedData.ReadInt32(132100) <> 0
        '
        'RecordsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(132104), EmbeddedData.ReadSingle(132108))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(132112), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(132116), EmbeddedData.ReadInt32(132120))
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.GridControl)
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(132124), System.Windows.Forms.FormBorderStyle)
        Me.Name = ResourceStrings2.GetString2(471411)
        Me.StartPosition = CType(EmbeddedData.ReadInt32(132128), System.Windows.Forms.FormStartPosition)
        Me.Text = ResourceStrings2.GetString2(471452)
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(EmbeddedData.ReadInt32(132132) <> 0)

    End Sub

    Friend WithEvents GridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents MemoEdit As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents TwelfthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBar As DevExpress.XtraEditors.ProgressBarControl
End Class
