Partial Public NotInheritable Class ConfigurationForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents grpButtons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dockManagerMain As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents grpDetails As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lookupAccount As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents lookupAccountView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirstName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents memoDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents dtpDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblJournal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUsdRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUsdRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEurRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEurRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRefType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbOperation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOperation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRate2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEditJournal As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkManualReference As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnReference As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dlgOpenFile As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents cmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnOperation As DevExpress.XtraEditors.SimpleButton
    Friend AccountCodeEdit As DevExpress.XtraEditors.SearchLookUpEdit
    Friend SourceEdit As DevExpress.XtraEditors.SearchLookUpEdit
    Friend DueDateEdit As DevExpress.XtraEditors.DateEdit
    Friend NoteEdit As DevExpress.XtraEditors.MemoEdit
    Friend DetailEdit As DevExpress.XtraEditors.TextEdit
    Friend RateEdit As DevExpress.XtraEditors.TextEdit
    Friend CollectorEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend PaymentTypeEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend AttachmentPathEdit As DevExpress.XtraEditors.ButtonEdit
    Friend PathEdit As DevExpress.XtraEditors.ButtonEdit
    Friend FilesView As DevExpress.XtraEditors.ButtonEdit
    Friend Rtf As DevExpress.XtraEditors.ButtonEdit
    Friend DueTrackingCheck As DevExpress.XtraEditors.CheckEdit
    Friend ModeCheck As DevExpress.XtraEditors.SimpleButton
    Friend FastModeCheck As DevExpress.XtraEditors.CheckEdit
    Friend OptionEdit As DevExpress.XtraEditors.XtraOpenFileDialog

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.grpButtons = New DevExpress.XtraEditors.GroupControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.dockManagerMain = New DevExpress.XtraBars.Docking.DockManager(Me._components)
        Me.grpDetails = New DevExpress.XtraEditors.GroupControl()
        Me.btnOperation = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReference = New DevExpress.XtraEditors.SimpleButton()
        Me.chkManualReference = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbOperation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtEurRate = New DevExpress.XtraEditors.TextEdit()
        Me.txtUsdRate = New DevExpress.XtraEditors.TextEdit()
        Me.lookupAccount = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.lookupAccountView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirstName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.memoDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.dtpDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblJournal = New DevExpress.XtraEditors.LabelControl()
        Me.lblUsdRate = New DevExpress.XtraEditors.LabelControl()
        Me.lblEurRate = New DevExpress.XtraEditors.LabelControl()
        Me.lblRefType = New DevExpress.XtraEditors.LabelControl()
        Me.lblOperation = New DevExpress.XtraEditors.LabelControl()
        Me.lblRate2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAccount = New DevExpress.XtraEditors.LabelControl()
        Me.btnEditJournal = New DevExpress.XtraEditors.ButtonEdit()
        Me.cmbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dlgOpenFile = New DevExpress.XtraEditors.XtraOpenFileDialog(Me._components)
        CType(Me.grpButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpButtons.SuspendLayout()
        CType(Me.dockManagerMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetails.SuspendLayout()
        CType(Me.chkManualReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbOperation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEurRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsdRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupAccountView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEditJournal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpButtons
        '
        Me.grpButtons.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpButtons.Controls.Add(Me.btnCancel)
        Me.grpButtons.Controls.Add(Me.btnPrint)
        Me.grpButtons.Controls.Add(Me.btnOk)
        Me.grpButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grpButtons.Location = New System.Drawing.Point(0, 668)
        Me.grpButtons.Name = "grpButtons"
        Me.grpButtons.Size = New System.Drawing.Size(1463, 64)
        Me.grpButtons.TabIndex = 4
        Me.grpButtons.Text = "İşlemler"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCancel.Location = New System.Drawing.Point(442, 24)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(140, 36)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "İptal"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPrint.Location = New System.Drawing.Point(733, 24)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(140, 36)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "Yazdır"
        '
        'btnOk
        '
        Me.btnOk.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnOk.Location = New System.Drawing.Point(20, 24)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(140, 36)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Tamam"
        '
        'dockManagerMain
        '
        Me.dockManagerMain.Form = Me
        Me.dockManagerMain.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'grpDetails
        '
        Me.grpDetails.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpDetails.Controls.Add(Me.btnOperation)
        Me.grpDetails.Controls.Add(Me.btnReference)
        Me.grpDetails.Controls.Add(Me.chkManualReference)
        Me.grpDetails.Controls.Add(Me.cmbOperation)
        Me.grpDetails.Controls.Add(Me.txtEurRate)
        Me.grpDetails.Controls.Add(Me.txtUsdRate)
        Me.grpDetails.Controls.Add(Me.lookupAccount)
        Me.grpDetails.Controls.Add(Me.memoDescription)
        Me.grpDetails.Controls.Add(Me.dtpDate)
        Me.grpDetails.Controls.Add(Me.lblDate)
        Me.grpDetails.Controls.Add(Me.lblJournal)
        Me.grpDetails.Controls.Add(Me.lblUsdRate)
        Me.grpDetails.Controls.Add(Me.lblEurRate)
        Me.grpDetails.Controls.Add(Me.lblRefType)
        Me.grpDetails.Controls.Add(Me.lblOperation)
        Me.grpDetails.Controls.Add(Me.lblRate2)
        Me.grpDetails.Controls.Add(Me.lblAccount)
        Me.grpDetails.Controls.Add(Me.btnEditJournal)
        Me.grpDetails.Controls.Add(Me.cmbType)
        Me.grpDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpDetails.Location = New System.Drawing.Point(0, 0)
        Me.grpDetails.Name = "İşlemler"
        Me.grpDetails.Size = New System.Drawing.Size(1463, 668)
        Me.grpDetails.TabIndex = 0
        Me.grpDetails.Text = "İşlemler"
        '
        'btnOperation
        '
        Me.btnOperation.Location = New System.Drawing.Point(514, 364)
        Me.btnOperation.Name = "btnOperation"
        Me.btnOperation.Size = New System.Drawing.Size(39, 22)
        Me.btnOperation.TabIndex = 15
        Me.btnOperation.Text = "Yeni"
        '
        'btnReference
        '
        Me.btnReference.Location = New System.Drawing.Point(514, 330)
        Me.btnReference.Name = "btnReference"
        Me.btnReference.Size = New System.Drawing.Size(39, 22)
        Me.btnReference.TabIndex = 14
        Me.btnReference.Text = "Ekle"
        Me.btnReference.Visible = False
        '
        'chkManualReference
        '
        Me.chkManualReference.Location = New System.Drawing.Point(114, 330)
        Me.chkManualReference.Name = "chkManualReference"
        Me.chkManualReference.Properties.Caption = "Referansı Manuel Gir"
        Me.chkManualReference.Size = New System.Drawing.Size(166, 20)
        Me.chkManualReference.TabIndex = 13
        '
        'cmbOperation
        '
        Me.cmbOperation.EditValue = "YD Giriş"
        Me.cmbOperation.Location = New System.Drawing.Point(114, 364)
        Me.cmbOperation.Name = "cmbOperation"
        Me.cmbOperation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOperation.Properties.Items.AddRange(New Object() {"YD Giriş", "YD Çıkış"})
        Me.cmbOperation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOperation.Size = New System.Drawing.Size(179, 20)
        Me.cmbOperation.TabIndex = 12
        '
        'txtEurRate
        '
        Me.txtEurRate.Location = New System.Drawing.Point(114, 296)
        Me.txtEurRate.Name = "txtEurRate"
        Me.txtEurRate.Properties.MaxLength = 10
        Me.txtEurRate.Size = New System.Drawing.Size(111, 20)
        Me.txtEurRate.TabIndex = 11
        '
        'txtUsdRate
        '
        Me.txtUsdRate.Location = New System.Drawing.Point(114, 262)
        Me.txtUsdRate.Name = "txtUsdRate"
        Me.txtUsdRate.Properties.MaxLength = 10
        Me.txtUsdRate.Size = New System.Drawing.Size(111, 20)
        Me.txtUsdRate.TabIndex = 10
        '
        'lookupAccount
        '
        Me.lookupAccount.EditValue = 5474.0R
        Me.lookupAccount.Location = New System.Drawing.Point(114, 227)
        Me.lookupAccount.Name = "lookupAccount"
        Me.lookupAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupAccount.Properties.DisplayMember = "Tanim"
        Me.lookupAccount.Properties.NullText = ""
        Me.lookupAccount.Properties.PopupView = Me.lookupAccountView
        Me.lookupAccount.Properties.ValueMember = "ID"
        Me.lookupAccount.Size = New System.Drawing.Size(179, 20)
        Me.lookupAccount.TabIndex = 9
        '
        'lookupAccountView
        '
        Me.lookupAccountView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colDescription, Me.colAccountCode, Me.colFirstName, Me.colLastName})
        Me.lookupAccountView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.lookupAccountView.Name = "lookupAccountView"
        Me.lookupAccountView.OptionsBehavior.AutoExpandAllGroups = True
        Me.lookupAccountView.OptionsSelection.MultiSelect = True
        Me.lookupAccountView.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.Caption = "Yevmiye (:)"
        Me.colId.FieldName = "ID"
        Me.colId.Name = "colId"
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 4
        '
        'colDescription
        '
        Me.colDescription.Caption = "Cari"
        Me.colDescription.FieldName = "Aciklama"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        '
        'colAccountCode
        '
        Me.colAccountCode.Caption = "Cari Kodu"
        Me.colAccountCode.FieldName = "CariKodu"
        Me.colAccountCode.Name = "colAccountCode"
        Me.colAccountCode.Visible = True
        Me.colAccountCode.VisibleIndex = 1
        '
        'colFirstName
        '
        Me.colFirstName.Caption = "Cari Adı"
        Me.colFirstName.FieldName = "Adi"
        Me.colFirstName.Name = "colFirstName"
        Me.colFirstName.Visible = True
        Me.colFirstName.VisibleIndex = 2
        '
        'colLastName
        '
        Me.colLastName.Caption = "Cari Soyadı"
        Me.colLastName.FieldName = "Soyadi"
        Me.colLastName.Name = "colLastName"
        Me.colLastName.Visible = True
        Me.colLastName.VisibleIndex = 3
        '
        'memoDescription
        '
        Me.memoDescription.Location = New System.Drawing.Point(114, 432)
        Me.memoDescription.Name = "memoDescription"
        Me.memoDescription.Properties.MaxLength = 500
        Me.memoDescription.Size = New System.Drawing.Size(427, 182)
        Me.memoDescription.TabIndex = 8
        '
        'dtpDate
        '
        Me.dtpDate.EditValue = Nothing
        Me.dtpDate.Location = New System.Drawing.Point(114, 192)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate.Size = New System.Drawing.Size(179, 20)
        Me.dtpDate.TabIndex = 7
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(5, 196)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(46, 13)
        Me.lblDate.TabIndex = 1
        Me.lblDate.Text = "Tarih (:)"
        '
        'lblJournal
        '
        Me.lblJournal.Location = New System.Drawing.Point(5, 231)
        Me.lblJournal.Name = "lblJournal"
        Me.lblJournal.Size = New System.Drawing.Size(64, 13)
        Me.lblJournal.TabIndex = 1
        Me.lblJournal.Text = "Yevmiye (:)"
        '
        'lblUsdRate
        '
        Me.lblUsdRate.Location = New System.Drawing.Point(5, 265)
        Me.lblUsdRate.Name = "lblUsdRate"
        Me.lblUsdRate.Size = New System.Drawing.Size(63, 13)
        Me.lblUsdRate.TabIndex = 1
        Me.lblUsdRate.Text = "USD Kuru (:)"
        '
        'lblEurRate
        '
        Me.lblEurRate.Location = New System.Drawing.Point(5, 299)
        Me.lblEurRate.Name = "lblEurRate"
        Me.lblEurRate.Size = New System.Drawing.Size(63, 13)
        Me.lblEurRate.TabIndex = 1
        Me.lblEurRate.Text = "EUR Kuru (:)"
        '
        'lblRefType
        '
        Me.lblRefType.Location = New System.Drawing.Point(5, 333)
        Me.lblRefType.Name = "lblRefType"
        Me.lblRefType.Size = New System.Drawing.Size(100, 13)
        Me.lblRefType.TabIndex = 1
        Me.lblRefType.Text = "Ref. No Tipi Manuel (:)"
        '
        'lblOperation
        '
        Me.lblOperation.Location = New System.Drawing.Point(5, 367)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(42, 13)
        Me.lblOperation.TabIndex = 1
        Me.lblOperation.Text = "İşlem (:)"
        '
        'lblRate2
        '
        Me.lblRate2.Location = New System.Drawing.Point(5, 299)
        Me.lblRate2.Name = "lblRate2"
        Me.lblRate2.Size = New System.Drawing.Size(63, 13)
        Me.lblRate2.TabIndex = 1
        Me.lblRate2.Text = "EUR Kuru (:)"
        '
        'lblAccount
        '
        Me.lblAccount.Location = New System.Drawing.Point(5, 231)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(64, 13)
        Me.lblAccount.TabIndex = 1
        Me.lblAccount.Text = "Yevmiye (:)"
        '
        'btnEditJournal
        '
        Me.btnEditJournal.Location = New System.Drawing.Point(299, 228)
        Me.btnEditJournal.Name = "btnEditJournal"
        Me.btnEditJournal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEditJournal.Size = New System.Drawing.Size(179, 20)
        Me.btnEditJournal.TabIndex = 2
        '
        'cmbType
        '
        Me.cmbType.Location = New System.Drawing.Point(299, 364)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbType.Properties.MaxLength = 20
        Me.cmbType.Size = New System.Drawing.Size(179, 20)
        Me.cmbType.TabIndex = 1
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.FileName = ""
        '
        'ConfigurationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1463, 668)
        Me.Controls.Add(Me.grpDetails)
        Me.Controls.Add(Me.grpButtons)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "YD_Giris"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "YD_Giris"
        CType(Me.grpButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpButtons.ResumeLayout(False)
        CType(Me.dockManagerMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetails.ResumeLayout(False)
        Me.grpDetails.PerformLayout()
        CType(Me.chkManualReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOperation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEurRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsdRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupAccountView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEditJournal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me._groupAlternative = Me.grpButtons
        Me._deleteButton = Me.btnPrint
        Me._exitButton = Me.btnCancel
        Me._saveButton = Me.btnOk
        Me._dockManager = Me.dockManagerMain
        Me._mainGroup = Me.grpDetails
        Me._yibfLookup = Me.lookupAccount
        Me._gridView = Me.lookupAccountView
        Me._column4 = Me.colId
        Me._column7 = Me.colDescription
        Me._column8 = Me.colAccountCode
        Me._column9 = Me.colFirstName
        Me._column10 = Me.colLastName
        Me._descriptionMemo = Me.memoDescription
        Me._dateEdit = Me.dtpDate
        Me._label4 = Me.lblDate
        Me._label1 = Me.lblJournal
        Me._label2 = Me.lblUsdRate
        Me._subjectEdit = Me.txtUsdRate
        Me._label5 = Me.lblEurRate
        Me._countEdit = Me.txtEurRate
        Me._label3 = Me.lblRefType
        Me._senderCombo = Me.cmbOperation
        Me._label6 = Me.lblOperation
        Me._label7 = Me.lblRate2
        Me._filePathEdit = Me.btnEditJournal
        Me._label8 = Me.lblAccount
        Me._checkGorevolustur = Me.chkManualReference
        Me._cmdGoreviGoster = Me.btnReference
        Me._openFileDialog = Me.dlgOpenFile
        Me._makamCombo = Me.cmbType
        Me._cmdDosyayiAc = Me.btnOperation
        Me.AccountCodeEdit = Me.lookupAccount
        Me.SourceEdit = Me.lookupAccount
        Me.DueDateEdit = Me.dtpDate
        Me.NoteEdit = Me.memoDescription
        Me.DetailEdit = Me.txtUsdRate
        Me.RateEdit = Me.txtEurRate
        Me.CollectorEdit = Me.cmbOperation
        Me.PaymentTypeEdit = Me.cmbType
        Me.AttachmentPathEdit = Me.btnEditJournal
        Me.PathEdit = Me.btnEditJournal
        Me.FilesView = Me.btnEditJournal
        Me.Rtf = Me.btnEditJournal
        Me.DueTrackingCheck = Me.chkManualReference
        Me.ModeCheck = Me.btnReference
        Me.FastModeCheck = Me.chkManualReference
        Me.OptionEdit = Me.dlgOpenFile
        AddHandler Me.btnOk.Click, AddressOf Me.OnSaveClick
        AddHandler Me.btnPrint.Click, AddressOf Me.OnDeleteClick
        AddHandler Me.btnCancel.Click, AddressOf Me.OnCancelClick
        AddHandler Me.btnReference.Click, AddressOf Me.OnOpenDialogClick
        AddHandler Me.btnOperation.Click, AddressOf Me.OnOpenFileClick
        AddHandler Me.btnEditJournal.ButtonPressed, AddressOf Me.OnActionButtonPressed

    End Sub
End Class
