<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RoleManagementForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.ActiveColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NewRoleButton = New DevExpress.XtraEditors.SimpleButton()
        Me.RolesGrid = New DevExpress.XtraGrid.GridControl()
        Me.RolesGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.IdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DescriptionColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CreatedByColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CreatedDateColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StatusColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LevelColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CodeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ModuleColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PermissionColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UserCountColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NoteColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TypeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ScopeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.OwnerColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LastModifiedColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AuthorColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DateColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FlagColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ShowDeletedCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.RolesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RolesGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShowDeletedCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ActiveColumn
        '
        Me.ActiveColumn.Caption = "AktifMi"
        Me.ActiveColumn.FieldName = "AktifMi"
        Me.ActiveColumn.Name = "GridColumnAktif"
        Me.ActiveColumn.Visible = True
        Me.ActiveColumn.VisibleIndex = 1
        '
        'NewRoleButton
        '
        Me.NewRoleButton.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NewRoleButton.Enabled = False
        Me.NewRoleButton.Location = New System.Drawing.Point(112, 16)
        Me.NewRoleButton.Name = "CmdYeniRol"
        Me.NewRoleButton.Size = New System.Drawing.Size(98, 25)
        Me.NewRoleButton.TabIndex = 2
        Me.NewRoleButton.Text = "Yeni Rol/Grup"
        '
        'RolesGrid
        '
        Me.RolesGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RolesGrid.Location = New System.Drawing.Point(-1, 51)
        Me.RolesGrid.MainView = Me.RolesGridView
        Me.RolesGrid.Name = "GridControl1"
        Me.RolesGrid.Size = New System.Drawing.Size(889, 709)
        Me.RolesGrid.TabIndex = 10
        Me.RolesGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.RolesGridView})
        '
        'RolesGridView
        '
        Me.RolesGridView.ColumnPanelRowHeight = 35
        Me.RolesGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.IdColumn, Me.ActiveColumn, Me.DescriptionColumn, Me.CreatedByColumn, Me.CreatedDateColumn, Me.StatusColumn, Me.LevelColumn, Me.CodeColumn, Me.NameColumn, Me.ModuleColumn, Me.PermissionColumn, Me.UserCountColumn, Me.NoteColumn, Me.TypeColumn, Me.ScopeColumn, Me.OwnerColumn, Me.LastModifiedColumn, Me.AuthorColumn, Me.DateColumn, Me.GroupColumn, Me.FlagColumn})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.ActiveColumn
        GridFormatRule1.Name = ResourceStrings2.GetString2(112027)
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "%RowHandle% = -2147483646"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.RolesGridView.FormatRules.Add(GridFormatRule1)
        Me.RolesGridView.GridControl = Me.RolesGrid
        Me.RolesGridView.Name = "GridView1"
        Me.RolesGridView.OptionsBehavior.Editable = False
        Me.RolesGridView.OptionsDetail.EnableMasterViewMode = False
        Me.RolesGridView.OptionsPrint.EnableAppearanceOddRow = True
        Me.RolesGridView.OptionsView.ShowGroupPanel = False
        Me.RolesGridView.RowHeight = 25
        '
        'IdColumn
        '
        Me.IdColumn.Caption = "RolAdi"
        Me.IdColumn.FieldName = "RolAdi"
        Me.IdColumn.Name = "GridColumn1"
        Me.IdColumn.OptionsColumn.ShowInCustomizationForm = False
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.Caption = "Ekleyen"
        Me.DescriptionColumn.FieldName = "EkleyenKAdi"
        Me.DescriptionColumn.Name = "GridColumn3"
        Me.DescriptionColumn.Visible = True
        Me.DescriptionColumn.VisibleIndex = 2
        '
        'CreatedByColumn
        '
        Me.CreatedByColumn.Caption = "Ekleme Tarihi"
        Me.CreatedByColumn.FieldName = "EklemeTarihi"
        Me.CreatedByColumn.Name = "GridColumn4"
        Me.CreatedByColumn.Visible = True
        Me.CreatedByColumn.VisibleIndex = 3
        '
        'CreatedDateColumn
        '
        Me.CreatedDateColumn.Caption = "Durum Değiştiren"
        Me.CreatedDateColumn.FieldName = "DegistirenKAdi"
        Me.CreatedDateColumn.Name = "GridColumn5"
        Me.CreatedDateColumn.Visible = True
        Me.CreatedDateColumn.VisibleIndex = 4
        '
        'StatusColumn
        '
        Me.StatusColumn.Caption = "Durum Değişiklik Tarihi"
        Me.StatusColumn.FieldName = "DegisiklikTarihi"
        Me.StatusColumn.Name = "GridColumn20"
        Me.StatusColumn.Visible = True
        Me.StatusColumn.VisibleIndex = 5
        '
        'LevelColumn
        '
        Me.LevelColumn.Caption = "Son İşlem Tarihi"
        Me.LevelColumn.FieldName = "SonIslemTarihi"
        Me.LevelColumn.Name = "GridColumn21"
        Me.LevelColumn.Visible = True
        Me.LevelColumn.VisibleIndex = 6
        '
        'CodeColumn
        '
        Me.CodeColumn.Caption = "Odalar"
        Me.CodeColumn.FieldName = "Odalar"
        Me.CodeColumn.Name = "GridColumn6"
        Me.CodeColumn.Visible = True
        Me.CodeColumn.VisibleIndex = 7
        '
        'NameColumn
        '
        Me.NameColumn.Caption = "KisitlamaOlmayan"
        Me.NameColumn.FieldName = "KisitlamaOlmayan"
        Me.NameColumn.Name = "GridColumn7"
        Me.NameColumn.Visible = True
        Me.NameColumn.VisibleIndex = 8
        '
        'ModuleColumn
        '
        Me.ModuleColumn.Caption = "YasKisitlamasızKullanabilir"
        Me.ModuleColumn.FieldName = "YasKisitlamasızKullanabilir"
        Me.ModuleColumn.Name = "GridColumn8"
        Me.ModuleColumn.Visible = True
        Me.ModuleColumn.VisibleIndex = 9
        '
        'PermissionColumn
        '
        Me.PermissionColumn.Caption = "AdminOlarakIslemlerYapabilir"
        Me.PermissionColumn.FieldName = "AdminOlarakIslemlerYapabilir"
        Me.PermissionColumn.Name = "GridColumn9"
        Me.PermissionColumn.Visible = True
        Me.PermissionColumn.VisibleIndex = 10
        '
        'UserCountColumn
        '
        Me.UserCountColumn.Caption = "KisitlamalariDegisebilir"
        Me.UserCountColumn.FieldName = "KisitlamalariDegisebilir"
        Me.UserCountColumn.Name = "GridColumn10"
        Me.UserCountColumn.Visible = True
        Me.UserCountColumn.VisibleIndex = 11
        '
        'NoteColumn
        '
        Me.NoteColumn.Caption = "VeriKisitlamalarıGecerlidir"
        Me.NoteColumn.FieldName = "VeriKisitlamalarıGecerlidir"
        Me.NoteColumn.Name = "GridColumn11"
        Me.NoteColumn.Visible = True
        Me.NoteColumn.VisibleIndex = 12
        '
        'TypeColumn
        '
        Me.TypeColumn.Caption = "SmsGonderebilir"
        Me.TypeColumn.FieldName = "SmsGonderebilir"
        Me.TypeColumn.Name = "GridColumn12"
        Me.TypeColumn.Visible = True
        Me.TypeColumn.VisibleIndex = 13
        '
        'ScopeColumn
        '
        Me.ScopeColumn.Caption = "RaporGorebilir"
        Me.ScopeColumn.FieldName = "RaporGorebilir"
        Me.ScopeColumn.Name = "GridColumn13"
        Me.ScopeColumn.Visible = True
        Me.ScopeColumn.VisibleIndex = 14
        '
        'OwnerColumn
        '
        Me.OwnerColumn.Caption = "KimlikSorgulayabilir"
        Me.OwnerColumn.FieldName = "KimlikSorgulayabilir"
        Me.OwnerColumn.Name = "GridColumn14"
        Me.OwnerColumn.Visible = True
        Me.OwnerColumn.VisibleIndex = 15
        '
        'LastModifiedColumn
        '
        Me.LastModifiedColumn.Caption = "TemasMerkeziProseduruKullanabilir"
        Me.LastModifiedColumn.FieldName = "TemasMerkeziProseduruKullanabilir"
        Me.LastModifiedColumn.Name = "GridColumn15"
        Me.LastModifiedColumn.Visible = True
        Me.LastModifiedColumn.VisibleIndex = 16
        '
        'AuthorColumn
        '
        Me.AuthorColumn.Caption = "UDSSonucGonderebilir"
        Me.AuthorColumn.FieldName = "UDSSonucGonderebilir"
        Me.AuthorColumn.Name = "GridColumn16"
        Me.AuthorColumn.Visible = True
        Me.AuthorColumn.VisibleIndex = 17
        '
        'DateColumn
        '
        Me.DateColumn.Caption = "PaketYukleyebilir"
        Me.DateColumn.FieldName = "PaketYukleyebilir"
        Me.DateColumn.Name = "GridColumn17"
        Me.DateColumn.Visible = True
        Me.DateColumn.VisibleIndex = 18
        '
        'GroupColumn
        '
        Me.GroupColumn.Caption = "UDSBirlesimIslemiYapabilir"
        Me.GroupColumn.FieldName = "UDSBirlesimIslemiYapabilir"
        Me.GroupColumn.Name = "GridColumn18"
        Me.GroupColumn.Visible = True
        Me.GroupColumn.VisibleIndex = 19
        '
        'FlagColumn
        '
        Me.FlagColumn.Caption = "YetkiListesi"
        Me.FlagColumn.FieldName = "YetkiListesi"
        Me.FlagColumn.Name = "GridColumn19"
        Me.FlagColumn.Visible = True
        Me.FlagColumn.VisibleIndex = 20
        '
        'ShowDeletedCheck
        '
        Me.ShowDeletedCheck.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ShowDeletedCheck.Location = New System.Drawing.Point(333, 17)
        Me.ShowDeletedCheck.Name = "CheckSilinmişRoller"
        Me.ShowDeletedCheck.Properties.Caption = "Silinmiş Roller"
        Me.ShowDeletedCheck.Size = New System.Drawing.Size(103, 23)
        Me.ShowDeletedCheck.TabIndex = 12
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RefreshButton.ImageOptions.Image = AppResources.refresh_16x16
        Me.RefreshButton.Location = New System.Drawing.Point(228, 17)
        Me.RefreshButton.Name = "CmdYenile"
        Me.RefreshButton.Size = New System.Drawing.Size(90, 25)
        Me.RefreshButton.TabIndex = 0
        Me.RefreshButton.Text = "Yenile"
        '
        'RoleManagementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 758)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.ShowDeletedCheck)
        Me.Controls.Add(Me.NewRoleButton)
        Me.Controls.Add(Me.RolesGrid)
        Me.Name = "YetkiGruplariIslem"
        Me.Text = "Yetki Grupları ve Yetki Yönetimi"
        CType(Me.RolesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RolesGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShowDeletedCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NewRoleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RolesGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents RolesGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActiveColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DescriptionColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CreatedByColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CreatedDateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LevelColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ModuleColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PermissionColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UserCountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ScopeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LastModifiedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AuthorColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlagColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ShowDeletedCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
End Class
