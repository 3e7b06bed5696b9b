<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserManagementForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UsersGrid = New DevExpress.XtraGrid.GridControl()
        Me.UsersGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewUserMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateUserMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteUserMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewUserButton = New DevExpress.XtraEditors.SimpleButton()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ShowDeletedUsersCheck = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.UsersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.ShowDeletedUsersCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.UsersGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right) _
        Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UsersGrid.Location = New System.Drawing.Point(2, 3)
        Me.UsersGrid.MainView = Me.UsersGridView
        Me.UsersGrid.Name = "GridControl1"
        Me.UsersGrid.Size = New System.Drawing.Size(1405, 635)
        Me.UsersGrid.TabIndex = 0
        Me.UsersGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.UsersGridView})
        '
        'GridView1
        '
        Me.UsersGridView.GridControl = Me.UsersGrid
        Me.UsersGridView.Name = "GridView1"
        Me.UsersGridView.OptionsBehavior.Editable = False
        Me.UsersGridView.OptionsFind.AllowFindPanel = False
        Me.UsersGridView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.UsersGridView.OptionsView.RowAutoHeight = True
        '
        'ContextMenuStrip1
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewUserMenuItem, Me.UpdateUserMenuItem, Me.DeleteUserMenuItem})
        Me.GridContextMenu.Name = "ContextMenuStrip1"
        Me.GridContextMenu.Size = New System.Drawing.Size(205, 70)
        '
        'mnyenikullanici
        '
        Me.NewUserMenuItem.Name = "mnyenikullanici"
        Me.NewUserMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.NewUserMenuItem.Text = "Yeni Kullanıcı"
        '
        'mnkullaniciguncelle
        '
        Me.UpdateUserMenuItem.Name = "mnkullaniciguncelle"
        Me.UpdateUserMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.UpdateUserMenuItem.Text = "Kullanıcı Güncelle"
        '
        'mnkullanicisil
        '
        Me.DeleteUserMenuItem.Name = "mnkullanicisil"
        Me.DeleteUserMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.DeleteUserMenuItem.Text = "Kullanıcı Sil"
        '
        'CmdYeniKullanici
        '
        Me.NewUserButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewUserButton.Enabled = False
        Me.NewUserButton.Location = New System.Drawing.Point(1088, 644)
        Me.NewUserButton.Name = "CmdYeniKullanici"
        Me.NewUserButton.Size = New System.Drawing.Size(179, 35)
        Me.NewUserButton.TabIndex = 1
        Me.NewUserButton.Text = "Yeni Kullanıcı"
        '
        'CmdYenile
        '
        Me.RefreshButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.Appearance.Image = AppResources.refresh_16x16
        Me.RefreshButton.Location = New System.Drawing.Point(1273, 644)
        Me.RefreshButton.Name = "CmdYenile"
        Me.RefreshButton.Size = New System.Drawing.Size(134, 35)
        Me.RefreshButton.TabIndex = 3
        Me.RefreshButton.Text = "Yenile"
        '
        'CheckSilinmişRoller
        '
        Me.ShowDeletedUsersCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ShowDeletedUsersCheck.Location = New System.Drawing.Point(4, 644)
        Me.ShowDeletedUsersCheck.Name = "CheckSilinmişRoller"
        Me.ShowDeletedUsersCheck.Properties.Caption = "Silinmiş Kullanıcıları Göster"
        Me.ShowDeletedUsersCheck.Size = New System.Drawing.Size(189, 19)
        Me.ShowDeletedUsersCheck.TabIndex = 94
        '
        'KullaniciEkrani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1409, 690)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.ShowDeletedUsersCheck)
        Me.Controls.Add(Me.NewUserButton)
        Me.Controls.Add(Me.UsersGrid)
        Me.Name = "KullaniciEkrani"
        Me.Text = "Kullanıcı Ekranı"
        CType(Me.UsersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        CType(Me.ShowDeletedUsersCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UsersGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents UsersGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewUserMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateUserMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteUserMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewUserButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ShowDeletedUsersCheck As DevExpress.XtraEditors.CheckEdit
End Class
