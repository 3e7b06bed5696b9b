Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class EditDialog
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
        Me.CmdKapat = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckOtoSutunGenislik = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControlGrid = New DevExpress.XtraEditors.GroupControl()
        Me.CheckFooter = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckGrupPaneli = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditFilter = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CmdDefaultYukle = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditSatirYukseklik = New DevExpress.XtraEditors.SpinEdit()
        Me.TextEditSutunBaslikYukseklik = New DevExpress.XtraEditors.SpinEdit()
        Me.TextEditGridBaslikYukseklik = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControlColumn = New DevExpress.XtraEditors.GroupControl()
        Me.ColorEditYaziRengi = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEditArkaPlan = New DevExpress.XtraEditors.ColorEdit()
        Me.ComboBoxSutunDoldur = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.CheckOtoSutunGenislik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlGrid.SuspendLayout()
        CType(Me.CheckFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckGrupPaneli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSatirYukseklik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSutunBaslikYukseklik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditGridBaslikYukseklik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlColumn.SuspendLayout()
        CType(Me.ColorEditYaziRengi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEditArkaPlan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxSutunDoldur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdKapat
        '
        Me.CmdKapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdKapat.Location = New System.Drawing.Point(388, 6)
        Me.CmdKapat.Name = "CmdKapat"
        Me.CmdKapat.Size = New System.Drawing.Size(108, 34)
        Me.CmdKapat.TabIndex = 1
        Me.CmdKapat.Text = "Kapat"
        '
        'CheckOtoSutunGenislik
        '
        Me.CheckOtoSutunGenislik.Location = New System.Drawing.Point(11, 100)
        Me.CheckOtoSutunGenislik.Name = "CheckOtoSutunGenislik"
        Me.CheckOtoSutunGenislik.Properties.Caption = "Otomatik Sütun Genişliği"
        Me.CheckOtoSutunGenislik.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckOtoSutunGenislik.Size = New System.Drawing.Size(268, 19)
        Me.CheckOtoSutunGenislik.TabIndex = 2
        '
        'GroupControlGrid
        '
        Me.GroupControlGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControlGrid.Controls.Add(Me.CheckFooter)
        Me.GroupControlGrid.Controls.Add(Me.CheckGrupPaneli)
        Me.GroupControlGrid.Controls.Add(Me.CheckEditFilter)
        Me.GroupControlGrid.Controls.Add(Me.LabelControl4)
        Me.GroupControlGrid.Controls.Add(Me.LabelControl3)
        Me.GroupControlGrid.Controls.Add(Me.LabelControl2)
        Me.GroupControlGrid.Controls.Add(Me.CmdDefaultYukle)
        Me.GroupControlGrid.Controls.Add(Me.CheckOtoSutunGenislik)
        Me.GroupControlGrid.Controls.Add(Me.TextEditSatirYukseklik)
        Me.GroupControlGrid.Controls.Add(Me.TextEditSutunBaslikYukseklik)
        Me.GroupControlGrid.Controls.Add(Me.TextEditGridBaslikYukseklik)
        Me.GroupControlGrid.Location = New System.Drawing.Point(11, 46)
        Me.GroupControlGrid.Name = "GroupControlGrid"
        Me.GroupControlGrid.Size = New System.Drawing.Size(485, 220)
        Me.GroupControlGrid.TabIndex = 3
        Me.GroupControlGrid.Text = "Grid Ayarları"
        Me.GroupControlGrid.Visible = False
        '
        'CheckFooter
        '
        Me.CheckFooter.Location = New System.Drawing.Point(349, 27)
        Me.CheckFooter.Name = "CheckFooter"
        Me.CheckFooter.Properties.Caption = "Footer Açık/Gizli"
        Me.CheckFooter.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckFooter.Size = New System.Drawing.Size(123, 19)
        Me.CheckFooter.TabIndex = 8
        '
        'CheckGrupPaneli
        '
        Me.CheckGrupPaneli.Location = New System.Drawing.Point(151, 27)
        Me.CheckGrupPaneli.Name = "CheckGrupPaneli"
        Me.CheckGrupPaneli.Properties.Caption = "Grup Panal Açık/Gizli"
        Me.CheckGrupPaneli.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckGrupPaneli.Size = New System.Drawing.Size(123, 19)
        Me.CheckGrupPaneli.TabIndex = 8
        '
        'CheckEditFilter
        '
        Me.CheckEditFilter.Location = New System.Drawing.Point(8, 27)
        Me.CheckEditFilter.Name = "CheckEditFilter"
        Me.CheckEditFilter.Properties.Caption = "Filter Göster/Gizle"
        Me.CheckEditFilter.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckEditFilter.Size = New System.Drawing.Size(108, 19)
        Me.CheckEditFilter.TabIndex = 8
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(11, 57)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(146, 19)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Başlık Renkleri Doldurma"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(267, 163)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 19)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Satır Y(0-200)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(151, 163)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(82, 19)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Sütun B Y(0-99)"
        '
        'CmdDefaultYukle
        '
        Me.CmdDefaultYukle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CmdDefaultYukle.Location = New System.Drawing.Point(11, 6)
        Me.CmdDefaultYukle.Name = "CmdDefaultYukle"
        Me.CmdDefaultYukle.Size = New System.Drawing.Size(108, 34)
        Me.CmdDefaultYukle.TabIndex = 4
        Me.CmdDefaultYukle.Text = "Default Yükle"
        '
        'TextEditSatirYukseklik
        '
        Me.TextEditSatirYukseklik.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TextEditSatirYukseklik.Location = New System.Drawing.Point(267, 187)
        Me.TextEditSatirYukseklik.Name = "TextEditSatirYukseklik"
        Me.TextEditSatirYukseklik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEditSatirYukseklik.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.TextEditSatirYukseklik.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditSatirYukseklik.Properties.MaxValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.TextEditSatirYukseklik.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.TextEditSatirYukseklik.Size = New System.Drawing.Size(80, 26)
        Me.TextEditSatirYukseklik.TabIndex = 4
        '
        'TextEditSutunBaslikYukseklik
        '
        Me.TextEditSutunBaslikYukseklik.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TextEditSutunBaslikYukseklik.Location = New System.Drawing.Point(151, 187)
        Me.TextEditSutunBaslikYukseklik.Name = "TextEditSutunBaslikYukseklik"
        Me.TextEditSutunBaslikYukseklik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEditSutunBaslikYukseklik.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.TextEditSutunBaslikYukseklik.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditSutunBaslikYukseklik.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TextEditSutunBaslikYukseklik.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.TextEditSutunBaslikYukseklik.Size = New System.Drawing.Size(110, 26)
        Me.TextEditSutunBaslikYukseklik.TabIndex = 4
        '
        'TextEditGridBaslikYukseklik
        '
        Me.TextEditGridBaslikYukseklik.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TextEditGridBaslikYukseklik.Location = New System.Drawing.Point(27, 187)
        Me.TextEditGridBaslikYukseklik.Name = "TextEditGridBaslikYukseklik"
        Me.TextEditGridBaslikYukseklik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEditGridBaslikYukseklik.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.TextEditGridBaslikYukseklik.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditGridBaslikYukseklik.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.TextEditGridBaslikYukseklik.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.TextEditGridBaslikYukseklik.Size = New System.Drawing.Size(118, 26)
        Me.TextEditGridBaslikYukseklik.TabIndex = 4
        '
        'GroupControlColumn
        '
        Me.GroupControlColumn.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControlColumn.Controls.Add(Me.ColorEditYaziRengi)
        Me.GroupControlColumn.Controls.Add(Me.ColorEditArkaPlan)
        Me.GroupControlColumn.Controls.Add(Me.ComboBoxSutunDoldur)
        Me.GroupControlColumn.Controls.Add(Me.LabelControl6)
        Me.GroupControlColumn.Controls.Add(Me.LabelControl5)
        Me.GroupControlColumn.Controls.Add(Me.LabelControl1)
        Me.GroupControlColumn.Location = New System.Drawing.Point(11, 189)
        Me.GroupControlColumn.Name = "GroupControlColumn"
        Me.GroupControlColumn.Size = New System.Drawing.Size(485, 411)
        Me.GroupControlColumn.TabIndex = 6
        Me.GroupControlColumn.Text = "Grid Ayarları"
        Me.GroupControlColumn.Visible = False
        '
        'ColorEditYaziRengi
        '
        Me.ColorEditYaziRengi.EditValue = System.Drawing.Color.Empty
        Me.ColorEditYaziRengi.Location = New System.Drawing.Point(349, 80)
        Me.ColorEditYaziRengi.Name = "ColorEditYaziRengi"
        Me.ColorEditYaziRengi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEditYaziRengi.Size = New System.Drawing.Size(64, 26)
        Me.ColorEditYaziRengi.TabIndex = 6
        '
        'ColorEditArkaPlan
        '
        Me.ColorEditArkaPlan.EditValue = System.Drawing.Color.Empty
        Me.ColorEditArkaPlan.Location = New System.Drawing.Point(163, 80)
        Me.ColorEditArkaPlan.Name = "ColorEditArkaPlan"
        Me.ColorEditArkaPlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEditArkaPlan.Size = New System.Drawing.Size(64, 26)
        Me.ColorEditArkaPlan.TabIndex = 6
        '
        'ComboBoxSutunDoldur
        '
        Me.ComboBoxSutunDoldur.Location = New System.Drawing.Point(11, 80)
        Me.ComboBoxSutunDoldur.Name = "ComboBoxSutunDoldur"
        Me.ComboBoxSutunDoldur.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxSutunDoldur.Properties.Items.AddRange(New Object() {"Tamamı", "Sadece Yeni ve Boş", "Doldurma"})
        Me.ComboBoxSutunDoldur.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxSutunDoldur.Size = New System.Drawing.Size(268, 26)
        Me.ComboBoxSutunDoldur.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(349, 57)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 19)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "Yazı Rengi"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(163, 57)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(63, 19)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Arka Plan"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 163)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(166, 19)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Grid Başlık Yükseklik (0-500)"
        '
        'EditDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 614)
        Me.Controls.Add(Me.GroupControlColumn)
        Me.Controls.Add(Me.GroupControlGrid)
        Me.Controls.Add(Me.CmdKapat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Grid_Form_Ayarlar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grid Ayarları"
        CType(Me.CheckOtoSutunGenislik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlGrid.ResumeLayout(False)
        Me.GroupControlGrid.PerformLayout()
        CType(Me.CheckFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckGrupPaneli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSatirYukseklik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSutunBaslikYukseklik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditGridBaslikYukseklik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlColumn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlColumn.ResumeLayout(False)
        Me.GroupControlColumn.PerformLayout()
        CType(Me.ColorEditYaziRengi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEditArkaPlan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxSutunDoldur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdKapat As SimpleButton
    Friend WithEvents CheckOtoSutunGenislik As CheckEdit
    Friend WithEvents GroupControlGrid As GroupControl
    Friend WithEvents CmdDefaultYukle As SimpleButton
    Friend WithEvents GroupControlColumn As GroupControl
    Friend WithEvents ComboBoxSutunDoldur As ComboBoxEdit
    Friend WithEvents LabelControl1 As LabelControl
    Friend WithEvents LabelControl4 As LabelControl
    Friend WithEvents LabelControl3 As LabelControl
    Friend WithEvents LabelControl2 As LabelControl
    Friend WithEvents TextEditSatirYukseklik As SpinEdit
    Friend WithEvents TextEditSutunBaslikYukseklik As SpinEdit
    Friend WithEvents TextEditGridBaslikYukseklik As SpinEdit
    Friend WithEvents ColorEditArkaPlan As ColorEdit
    Friend WithEvents LabelControl5 As LabelControl
    Friend WithEvents ColorEditYaziRengi As ColorEdit
    Friend WithEvents LabelControl6 As LabelControl
    Friend WithEvents CheckEditFilter As CheckEdit
    Friend WithEvents CheckGrupPaneli As CheckEdit
    Friend WithEvents CheckFooter As CheckEdit
End Class
