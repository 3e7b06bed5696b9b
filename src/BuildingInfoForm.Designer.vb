<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildingInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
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
        Me.HeaderLabel = New DevExpress.XtraEditors.LabelControl()
        Me.DetailsGroup = New DevExpress.XtraEditors.GroupControl()
        Me.VersionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.CompanyList = New DevExpress.XtraEditors.ListBoxControl()
        Me.SearchButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PersonnelEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BuildingAddressEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContractorEdit = New DevExpress.XtraEditors.TextEdit()
        Me.OwnerEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PapEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BuildingNoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SixthCaption = New DevExpress.XtraEditors.LabelControl()
        Me.FifthCaption = New DevExpress.XtraEditors.LabelControl()
        Me.FourthCaption = New DevExpress.XtraEditors.LabelControl()
        Me.ThirdCaption = New DevExpress.XtraEditors.LabelControl()
        Me.SecondCaption = New DevExpress.XtraEditors.LabelControl()
        Me.RecordsGrid = New DevExpress.XtraGrid.GridControl()
        Me.RecordsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FirstColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SecondColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ThirdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FourthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FifthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SixthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeventhColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.DetailsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailsGroup.SuspendLayout()
        CType(Me.CompanyList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonnelEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingAddressEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContractorEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PapEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuildingNoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Location = New System.Drawing.Point(7, 58)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(55, 13)
        Me.HeaderLabel.TabIndex = 32
        Me.HeaderLabel.Text = "Yapı Sahibi"
        '
        'DetailsGroup
        '
        Me.DetailsGroup.Controls.Add(Me.VersionLabel)
        Me.DetailsGroup.Controls.Add(Me.CompanyList)
        Me.DetailsGroup.Controls.Add(Me.SearchButton)
        Me.DetailsGroup.Controls.Add(Me.PersonnelEdit)
        Me.DetailsGroup.Controls.Add(Me.BuildingAddressEdit)
        Me.DetailsGroup.Controls.Add(Me.ContractorEdit)
        Me.DetailsGroup.Controls.Add(Me.OwnerEdit)
        Me.DetailsGroup.Controls.Add(Me.PapEdit)
        Me.DetailsGroup.Controls.Add(Me.BuildingNoEdit)
        Me.DetailsGroup.Controls.Add(Me.SixthCaption)
        Me.DetailsGroup.Controls.Add(Me.FifthCaption)
        Me.DetailsGroup.Controls.Add(Me.FourthCaption)
        Me.DetailsGroup.Controls.Add(Me.ThirdCaption)
        Me.DetailsGroup.Controls.Add(Me.SecondCaption)
        Me.DetailsGroup.Controls.Add(Me.HeaderLabel)
        Me.DetailsGroup.Dock = System.Windows.Forms.DockStyle.Left
        Me.DetailsGroup.Location = New System.Drawing.Point(0, 0)
        Me.DetailsGroup.Name = "DetailsGroup"
        Me.DetailsGroup.Size = New System.Drawing.Size(316, 516)
        Me.DetailsGroup.TabIndex = 21
        Me.DetailsGroup.Text = "Arama Kriterleri"
        '
        'VersionLabel
        '
        Me.VersionLabel.Appearance.Font = New System.Drawing.Font("Wide Latin", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VersionLabel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.VersionLabel.Appearance.Options.UseFont = True
        Me.VersionLabel.Appearance.Options.UseForeColor = True
        Me.VersionLabel.Location = New System.Drawing.Point(7, 440)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(159, 15)
        Me.VersionLabel.TabIndex = 618
        Me.VersionLabel.Text = "V.1.20.13.06"
        '
        'CompanyList
        '
        Me.CompanyList.Location = New System.Drawing.Point(7, 163)
        Me.CompanyList.Name = "CompanyList"
        Me.CompanyList.Size = New System.Drawing.Size(292, 269)
        Me.CompanyList.TabIndex = 31
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(224, 133)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(75, 23)
        Me.SearchButton.TabIndex = 30
        Me.SearchButton.Text = "ARA"
        '
        'PersonnelEdit
        '
        Me.PersonnelEdit.Location = New System.Drawing.Point(118, 107)
        Me.PersonnelEdit.Name = "PersonnelEdit"
        Me.PersonnelEdit.Size = New System.Drawing.Size(181, 20)
        Me.PersonnelEdit.TabIndex = 29
        '
        'BuildingAddressEdit
        '
        Me.BuildingAddressEdit.Location = New System.Drawing.Point(118, 81)
        Me.BuildingAddressEdit.Name = "BuildingAddressEdit"
        Me.BuildingAddressEdit.Size = New System.Drawing.Size(181, 20)
        Me.BuildingAddressEdit.TabIndex = 28
        '
        'ContractorEdit
        '
        Me.ContractorEdit.Location = New System.Drawing.Point(118, 29)
        Me.ContractorEdit.Name = "ContractorEdit"
        Me.ContractorEdit.Size = New System.Drawing.Size(181, 20)
        Me.ContractorEdit.TabIndex = 27
        '
        'OwnerEdit
        '
        Me.OwnerEdit.Location = New System.Drawing.Point(118, 55)
        Me.OwnerEdit.Name = "OwnerEdit"
        Me.OwnerEdit.Size = New System.Drawing.Size(181, 20)
        Me.OwnerEdit.TabIndex = 26
        '
        'PapEdit
        '
        Me.PapEdit.Location = New System.Drawing.Point(118, 133)
        Me.PapEdit.Name = "PapEdit"
        Me.PapEdit.Size = New System.Drawing.Size(100, 20)
        Me.PapEdit.TabIndex = 25
        '
        'BuildingNoEdit
        '
        Me.BuildingNoEdit.Location = New System.Drawing.Point(118, 3)
        Me.BuildingNoEdit.Name = "BuildingNoEdit"
        Me.BuildingNoEdit.Properties.Mask.EditMask = "d"
        Me.BuildingNoEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.BuildingNoEdit.Size = New System.Drawing.Size(143, 20)
        Me.BuildingNoEdit.TabIndex = 24
        '
        'SixthCaption
        '
        Me.SixthCaption.Location = New System.Drawing.Point(7, 136)
        Me.SixthCaption.Name = "SixthCaption"
        Me.SixthCaption.Size = New System.Drawing.Size(22, 13)
        Me.SixthCaption.TabIndex = 23
        Me.SixthCaption.Text = "Pap"
        '
        'FifthCaption
        '
        Me.FifthCaption.Location = New System.Drawing.Point(7, 110)
        Me.FifthCaption.Name = "FifthCaption"
        Me.FifthCaption.Size = New System.Drawing.Size(48, 13)
        Me.FifthCaption.TabIndex = 22
        Me.FifthCaption.Text = "Personel"
        '
        'FourthCaption
        '
        Me.FourthCaption.Location = New System.Drawing.Point(7, 84)
        Me.FourthCaption.Name = "FourthCaption"
        Me.FourthCaption.Size = New System.Drawing.Size(83, 13)
        Me.FourthCaption.TabIndex = 21
        Me.FourthCaption.Text = "Yapı Adresi"
        '
        'ThirdCaption
        '
        Me.ThirdCaption.Location = New System.Drawing.Point(7, 32)
        Me.ThirdCaption.Name = "ThirdCaption"
        Me.ThirdCaption.Size = New System.Drawing.Size(52, 13)
        Me.ThirdCaption.TabIndex = 20
        Me.ThirdCaption.Text = "Müteahhit"
        '
        'SecondCaption
        '
        Me.SecondCaption.Location = New System.Drawing.Point(7, 5)
        Me.SecondCaption.Name = "SecondCaption"
        Me.SecondCaption.Size = New System.Drawing.Size(23, 13)
        Me.SecondCaption.TabIndex = 19
        Me.SecondCaption.Text = "Yibf No"
        '
        'RecordsGrid
        '
        Me.RecordsGrid.Dock = System.Windows.Forms.DockStyle.Right
        Me.RecordsGrid.Location = New System.Drawing.Point(316, 0)
        Me.RecordsGrid.MainView = Me.RecordsView
        Me.RecordsGrid.Name = "RecordsGrid"
        Me.RecordsGrid.Size = New System.Drawing.Size(780, 516)
        Me.RecordsGrid.TabIndex = 25
        Me.RecordsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.RecordsView})
        '
        'RecordsView
        '
        Me.RecordsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn, Me.FourthColumn, Me.FifthColumn, Me.SixthColumn, Me.SeventhColumn})
        Me.RecordsView.GridControl = Me.RecordsGrid
        Me.RecordsView.Name = "RecordsView"
        Me.RecordsView.OptionsView.ShowGroupPanel = False
        '
        'FirstColumn
        '
        Me.FirstColumn.Caption = "SIRA_NO"
        Me.FirstColumn.FieldName = "SIRA_NO"
        Me.FirstColumn.Name = "FirstColumn"
        Me.FirstColumn.OptionsColumn.AllowEdit = False
        '
        'SecondColumn
        '
        Me.SecondColumn.Caption = "PAP"
        Me.SecondColumn.FieldName = "PAP"
        Me.SecondColumn.Name = "SecondColumn"
        Me.SecondColumn.Visible = True
        Me.SecondColumn.VisibleIndex = 0
        '
        'ThirdColumn
        '
        Me.ThirdColumn.Caption = "Yapı Sahibi"
        Me.ThirdColumn.FieldName = "YAPI_SAHIBI"
        Me.ThirdColumn.Name = "ThirdColumn"
        Me.ThirdColumn.Visible = True
        Me.ThirdColumn.VisibleIndex = 1
        '
        'FourthColumn
        '
        Me.FourthColumn.Caption = "Yibf No"
        Me.FourthColumn.FieldName = "YIBF_NO"
        Me.FourthColumn.Name = "FourthColumn"
        Me.FourthColumn.Visible = True
        Me.FourthColumn.VisibleIndex = 2
        '
        'FifthColumn
        '
        Me.FifthColumn.Caption = "Müteahhit"
        Me.FifthColumn.FieldName = "YAPI_MUTEAHHIT"
        Me.FifthColumn.Name = "FifthColumn"
        Me.FifthColumn.Visible = True
        Me.FifthColumn.VisibleIndex = 3
        '
        'SixthColumn
        '
        Me.SixthColumn.Caption = "Yapı Adresi"
        Me.SixthColumn.FieldName = "YAPI_ADRESI"
        Me.SixthColumn.Name = "SixthColumn"
        Me.SixthColumn.Visible = True
        Me.SixthColumn.VisibleIndex = 4
        '
        'SeventhColumn
        '
        Me.SeventhColumn.Caption = "Personel"
        Me.SeventhColumn.FieldName = "YAPI_PERSONEL"
        Me.SeventhColumn.Name = "SeventhColumn"
        Me.SeventhColumn.Visible = True
        Me.SeventhColumn.VisibleIndex = 5
        '
        'BuildingInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1096, 516)
        Me.Controls.Add(Me.RecordsGrid)
        Me.Controls.Add(Me.DetailsGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "BuildingInfoForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "YAPI BİLGİLERİ İNCELEME"
        CType(Me.DetailsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailsGroup.ResumeLayout(False)
        Me.DetailsGroup.PerformLayout()
        CType(Me.CompanyList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonnelEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingAddressEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContractorEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PapEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuildingNoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CompanyList As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents SearchButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PersonnelEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BuildingAddressEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContractorEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OwnerEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PapEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BuildingNoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SixthCaption As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FifthCaption As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FourthCaption As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThirdCaption As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondCaption As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RecordsGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents RecordsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents VersionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
