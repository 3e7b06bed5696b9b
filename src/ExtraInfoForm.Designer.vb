<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExtraInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Try
            Me.components = New System.ComponentModel.Container()
            Me.MainGroup = New DevExpress.XtraEditors.GroupControl()
            Me.NewButton = New DevExpress.XtraEditors.SimpleButton()
            Me.NoteLabel = New DevExpress.XtraEditors.LabelControl()
            Me.LocationCombo = New DevExpress.XtraEditors.ComboBoxEdit()
            Me.DescriptionLabel = New DevExpress.XtraEditors.LabelControl()
            Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
            Me.ExtraInfoGroup = New DevExpress.XtraEditors.GroupControl()
            Me.RecordGrid = New DevExpress.XtraGrid.GridControl()
            Me.RecordGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.NameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.SecondColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.ThirdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.SixthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.FourthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.FifthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
            Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.MainGroup.SuspendLayout()
            CType(Me.LocationCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ExtraInfoGroup, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.ExtraInfoGroup.SuspendLayout()
            CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RecordGridView, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GridContextMenu.SuspendLayout()
            Me.SuspendLayout()
            '
            'MainGroup
            '
            Me.MainGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.MainGroup.Controls.Add(Me.NewButton)
            Me.MainGroup.Controls.Add(Me.NoteLabel)
            Me.MainGroup.Controls.Add(Me.LocationCombo)
            Me.MainGroup.Controls.Add(Me.DescriptionLabel)
            Me.MainGroup.Controls.Add(Me.TitleLabel)
            Me.MainGroup.Dock = System.Windows.Forms.DockStyle.Top
            Me.MainGroup.Location = New System.Drawing.Point(2, 2)
            Me.MainGroup.Name = "MainGroup"
            Me.MainGroup.Size = New System.Drawing.Size(536, 59)
            Me.MainGroup.TabIndex = 55
            Me.MainGroup.Text = "MainGroup"
            '
            'NewButton
            '
            Me.NewButton.Location = New System.Drawing.Point(411, 36)
            Me.NewButton.Name = "NewButton"
            Me.NewButton.Size = New System.Drawing.Size(118, 23)
            Me.NewButton.TabIndex = 244
            Me.NewButton.Text = "YENİ EK BİLGİ YER"
            '
            'NoteLabel
            '
            Me.NoteLabel.Location = New System.Drawing.Point(6, 39)
            Me.NoteLabel.Name = "NoteLabel"
            Me.NoteLabel.Size = New System.Drawing.Size(119, 13)
            Me.NoteLabel.TabIndex = 243
            Me.NoteLabel.Text = "Ek bilgi Yer Bilgisinin"
            '
            'LocationCombo
            '
            Me.LocationCombo.Location = New System.Drawing.Point(130, 37)
            Me.LocationCombo.Name = "LocationCombo"
            Me.LocationCombo.Properties.AutoHeight = False
            Me.LocationCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
            Me.LocationCombo.Properties.Items.AddRange(New Object() {"Ek Bilgi Yeri 1", "Ek Bilgi Yeri 2", "Ek Bilgi Yeri 3"})
            Me.LocationCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            Me.LocationCombo.Size = New System.Drawing.Size(261, 24)
            Me.LocationCombo.TabIndex = 242
            '
            'DescriptionLabel
            '
            Me.DescriptionLabel.Appearance.Options.UseTextOptions = True
            Me.DescriptionLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            Me.DescriptionLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
            Me.DescriptionLabel.Location = New System.Drawing.Point(150, 1)
            Me.DescriptionLabel.Name = "DescriptionLabel"
            Me.DescriptionLabel.Size = New System.Drawing.Size(236, 23)
            Me.DescriptionLabel.TabIndex = 1
            Me.DescriptionLabel.Text = "Ek Bilgi Yer Tanımlamalarını Yapınız"
            '
            'TitleLabel
            '
            Me.TitleLabel.Appearance.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
            Me.TitleLabel.Appearance.Options.UseFont = True
            Me.TitleLabel.Location = New System.Drawing.Point(150, 30)
            Me.TitleLabel.Name = "TitleLabel"
            Me.TitleLabel.Size = New System.Drawing.Size(236, 23)
            Me.TitleLabel.TabIndex = 0
            Me.TitleLabel.Text = "Ek Bilgi Yer Bilgisi"
            '
            'ExtraInfoGroup
            '
            Me.ExtraInfoGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.ExtraInfoGroup.Controls.Add(Me.RecordGrid)
            Me.ExtraInfoGroup.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ExtraInfoGroup.Location = New System.Drawing.Point(2, 61)
            Me.ExtraInfoGroup.Name = "ExtraInfoGroup"
            Me.ExtraInfoGroup.Size = New System.Drawing.Size(536, 328)
            Me.ExtraInfoGroup.TabIndex = 56
            Me.ExtraInfoGroup.Text = "Ek Bilgi Yer Tanımları"
            '
            'RecordGrid
            '
            Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
            Me.RecordGrid.Location = New System.Drawing.Point(2, 22)
            Me.RecordGrid.MainView = Me.RecordGridView
            Me.RecordGrid.Name = "RecordGrid"
            Me.RecordGrid.Size = New System.Drawing.Size(532, 304)
            Me.RecordGrid.TabIndex = 0
            Me.RecordGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.RecordGridView})
            '
            'RecordGridView
            '
            Me.RecordGridView.ColumnPanelRowHeight = 30
            Me.RecordGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.NameColumn, Me.SecondColumn, Me.ThirdColumn, Me.SixthColumn, Me.FourthColumn, Me.FifthColumn})
            Me.RecordGridView.GridControl = Me.RecordGrid
            Me.RecordGridView.Name = "RecordGridView"
            Me.RecordGridView.OptionsView.ShowGroupPanel = False
            Me.RecordGridView.OptionsView.ShowViewCaption = True
            Me.RecordGridView.RowHeight = 22
            Me.RecordGridView.ViewCaption = "Tanımlı Ek Bilgi Yerleri"
            Me.RecordGridView.ViewCaptionHeight = 25
            '
            'NameColumn
            '
            Me.NameColumn.Caption = "ID"
            Me.NameColumn.FieldName = "ID"
            Me.NameColumn.Name = "NameColumn"
            Me.NameColumn.OptionsColumn.AllowEdit = False
            Me.NameColumn.OptionsColumn.ShowInCustomizationForm = False
            '
            'SecondColumn
            '
            Me.SecondColumn.Caption = "NO"
            Me.SecondColumn.FieldName = "NO"
            Me.SecondColumn.Name = "SecondColumn"
            Me.SecondColumn.OptionsColumn.AllowEdit = False
            Me.SecondColumn.OptionsColumn.ShowInCustomizationForm = False
            '
            'ThirdColumn
            '
            Me.ThirdColumn.Caption = "KISA ADI"
            Me.ThirdColumn.FieldName = "KISA_ADI"
            Me.ThirdColumn.Name = "ThirdColumn"
            Me.ThirdColumn.OptionsColumn.AllowEdit = False
            Me.ThirdColumn.Visible = True
            Me.ThirdColumn.VisibleIndex = 1
            Me.ThirdColumn.Width = 70
            '
            'SixthColumn
            '
            Me.SixthColumn.Caption = "TABLO"
            Me.SixthColumn.FieldName = "TABLO"
            Me.SixthColumn.Name = "SixthColumn"
            Me.SixthColumn.OptionsColumn.AllowEdit = False
            Me.SixthColumn.Visible = True
            Me.SixthColumn.VisibleIndex = 2
            Me.SixthColumn.Width = 100
            '
            'FourthColumn
            '
            Me.FourthColumn.Caption = "ADIMLAR"
            Me.FourthColumn.FieldName = "ADIMLAR"
            Me.FourthColumn.Name = "FourthColumn"
            Me.FourthColumn.OptionsColumn.AllowEdit = False
            Me.FourthColumn.OptionsColumn.ShowInCustomizationForm = False
            '
            'FifthColumn
            '
            Me.FifthColumn.Caption = "Ek Bilgi Yer Bilgisi"
            Me.FifthColumn.FieldName = "ADI"
            Me.FifthColumn.Name = "FifthColumn"
            Me.FifthColumn.Visible = True
            Me.FifthColumn.VisibleIndex = 0
            Me.FifthColumn.Width = 200
            '
            'GridContextMenu
            '
            Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteMenuItem})
            Me.GridContextMenu.Name = "GridContextMenu"
            Me.GridContextMenu.Size = New System.Drawing.Size(273, 26)
            '
            'DeleteMenuItem
            '
            Me.DeleteMenuItem.Image = Global.App.Forms.My.Resources.Resources.cancel_32x32
            Me.DeleteMenuItem.Name = "DeleteMenuItem"
            Me.DeleteMenuItem.Size = New System.Drawing.Size(272, 22)
            Me.DeleteMenuItem.Text = "Seçili Ek Bilgi Yer Tanımını Sil"
            '
            'ExtraInfoForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(540, 391)
            Me.Controls.Add(Me.ExtraInfoGroup)
            Me.Controls.Add(Me.MainGroup)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
            Me.Name = "ExtraInfoForm"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Ek Bilgi Yer Tanımlamaları"
            CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).EndInit()
            Me.MainGroup.ResumeLayout(False)
            Me.MainGroup.PerformLayout()
            CType(Me.LocationCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ExtraInfoGroup, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ExtraInfoGroup.ResumeLayout(False)
            CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RecordGridView, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GridContextMenu.ResumeLayout(False)
            Me.ResumeLayout(False)

        Catch ex As Exception
            Throw
        End Try

    End Sub
    Friend WithEvents MainGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ExtraInfoGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RecordGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents RecordGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LocationCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents NewButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
