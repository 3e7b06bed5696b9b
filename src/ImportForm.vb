Imports DevExpress.Data.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.XtraMessageBox
Imports DevExpress.XtraGrid.Views.Grid
Imports DURU_Helper.Module_BasitIslemler
Imports DURU_Helper.Module_CrUDIslemleri
Imports DuruKutuphanesi
Imports HtmlAgilityPack
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls. Assigning a
    ''' new control to one of these fields moves its handlers to that control. These fields are
    ''' Nothing until InitializeComponent creates the controls.
    ''' </summary>
    Friend WithEvents _groupStart As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labelStep4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep12 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Holds introStepLabel, the heading label of the start group, not a separate step label.
    ''' Likewise, _labelStep3 holds checkStepLabel, the heading of the backup and checks group.
    ''' </summary>
    Friend WithEvents _labelStep2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' InitializeComponent copies nextButton's reference here and into submitButton, startButton
    ''' and saveButton, so all four fields name one button. A Handles clause on any of them adds
    ''' another handler to that same Click, alongside the OnNextClick handler already attached with
    ''' AddHandler.
    ''' </summary>
    Friend WithEvents _buttonNext As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Same control as backButton. Its Click already runs OnBackClick through AddHandler.
    ''' </summary>
    Friend WithEvents _buttonBack As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Same control as cancelButton and closeButton. Clicking it runs ConfirmExit.
    ''' </summary>
    Friend WithEvents _buttonCancel As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Refers to stepSpinEdit, the hidden spin editor in the button row. Any change to its value
    ''' raises EditValueChanged and runs OnStepChanged, whichever of _countSpin, stepSpinEdit or
    ''' counterEdit was used to set it.
    ''' </summary>
    Friend WithEvents _countSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _groupBackup As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Holds checkTitleLabel, the "Bağlantı" heading at (32, 56) in the backup and checks group.
    ''' </summary>
    Friend WithEvents _labelBackupData As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The connection, version and update icons (_pictureStep1 to _pictureStep3) sit at x 8, 24 px
    ''' left of the labels at x 32. They start hidden, so each one appears only once code sets
    ''' Visible.
    ''' </summary>
    Friend WithEvents _pictureStep1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelSiteCheck As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelMobileCheck As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureStep2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureStep3 As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' Holds statusLabelControl, the backup-folder label at (32, 176). It pairs with the icon held
    ''' by _firstPicture at (8, 176).
    ''' </summary>
    Friend WithEvents _labelStep1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Holds updateLinkLabel, which is hidden when created. Its Click runs OnUpdateLinkClick, so a
    ''' user can trigger that handler only after code shows the label.
    ''' </summary>
    Friend WithEvents _labelProceed1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Holds grp_birim, the transfer group, which carries nineteen numbered icon-and-label rows and
    ''' the shared progress bar.
    ''' </summary>
    Friend WithEvents _groupViewCreation As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _pictureV10 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV9 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV8 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV7 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV6 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV5 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV4 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV2 As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' Step rows are 22 px apart. Left-column step n (1 to 10) sits at y = 64 + 22 × (n − 1), so
    ''' step 10 lands at 64 + 198 = 262. Steps 11 to 19 restart at y 64 in a second column at x 288,
    ''' so step 19 is at 240.
    ''' </summary>
    Friend WithEvents _pictureV1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelDataPreparation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferMobile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferExtraInfo As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Holds lblStep8Status at (150, 218), which shares the row of step 8. lblStep9Status does the
    ''' same for step 9 at y 240, so text written to either appears on that step's row.
    ''' </summary>
    Friend WithEvents _labelProceed2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferTask As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferNotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferPhoto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferProgressPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferConstruction As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferManufacturing As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferCoordinates As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV12 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV11 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV13 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferStructureDef As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferContacts As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV15 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureV14 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferUserPermissions As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferWord As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV16 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferCorrespondence As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV17 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferReport As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _groupInfoCorrection As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Holds confirmButton, the button captioned Sil in the unmatched-sites group. Its Click runs
    ''' OnConfirmClick.
    ''' </summary>
    Friend WithEvents _buttonMatch As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Holds siteListBox, the one list in the information-correction group. fileListBox and
    ''' codeEdit name it too, so items loaded through any of these fields are what all three read.
    ''' </summary>
    Friend WithEvents _listBoxBuilding2000 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents _labelStep13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelNext As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Holds detailGridControl at x 290. The list beside it starts at x 8 and is 270 px wide,
    ''' ending at 278, which leaves a 12 px gap. Its main view is detailGridView, also reachable as
    ''' _gridViewBuilding and recordGridView.
    ''' </summary>
    Friend WithEvents _gridBuilding As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridViewBuilding As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _groupUnmatchedSites As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Holds selectionGridControl. Its main view, GridView1, is also reachable as
    ''' _gridViewUnmatchedSites and selectionGridView.
    ''' </summary>
    Friend WithEvents _gridUnmatchedSites As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridViewUnmatchedSites As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _labelStep17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV18 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferSiteCheck As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV19 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferCorrespondenceFile As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' progressBar itself is declared without WithEvents. This field, progressPanel,
    ''' loadProgressBar and importProgress are therefore the names that can carry Handles clauses,
    ''' and all five fields refer to the one bar.
    ''' </summary>
    Friend WithEvents _progressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents _groupFinalStep As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labelStep20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep19 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Holds grp_miktar, whose checked list at (8, 52) is the control held by
    ''' _checkedListTransferOptions and optionsCheckedListBox.
    ''' </summary>
    Friend WithEvents _groupTransferOptions As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _headerLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _checkedListTransferOptions As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents _behaviorManager As DevExpress.Utils.Behaviors.BehaviorManager
    ''' <summary>
    ''' Holds transferButton, which overwriteCheckEdit also names. Its Click runs OnTransferClick.
    ''' </summary>
    Friend WithEvents _buttonSiteTransfer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _firstPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _accountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV21 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _bankLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Holds selectButton at (8, 330) in the unmatched-sites group. Its Click runs ToggleSelection.
    ''' </summary>
    Friend WithEvents _buttonSelectAll As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The seven grp_ fields are the step groups. NewGroup gives every one the same bounds and
    ''' hides it, so they overlap, and only a group that code makes visible is seen.
    ''' </summary>
    Friend WithEvents grp_stok_kodu As DevExpress.XtraEditors.GroupControl
    Friend WithEvents checkStepLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Created with grp_stok_kodu's own caption as its text, so it repeats that group's title
    ''' inside the group. Each group's heading label follows this pattern at (8, 28).
    ''' </summary>
    Friend WithEvents introStepLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nextButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents backButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents stepSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents grp_stok_aciklamasi As DevExpress.XtraEditors.GroupControl
    Friend WithEvents checkTitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents connectionStatusPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents connectionStatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents updateStatusLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The row at y 104 has only this icon. No label is created beside it.
    ''' </summary>
    Friend WithEvents versionStatusPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents updateStatusPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents statusLabelControl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents updateLinkLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp_birim As DevExpress.XtraEditors.GroupControl
    Friend WithEvents picStep10 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep9 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep8 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep7 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep6 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep5 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep4 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStep1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep8Status As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picStep12 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep11 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep13 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStep11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picStep15 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picStep14 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStep14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picStep16 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStep16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picStep17 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStep17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp_kdv_orani As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Placed at x 120. The select-all button starts at x 8 and is 100 px wide, ending at 108, so a
    ''' 12 px gap separates the two.
    ''' </summary>
    Friend WithEvents confirmButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents siteListBox As DevExpress.XtraEditors.ListBoxControl
    ''' <summary>
    ''' A LabelControl, the heading of the information-correction group. Its Tag receives a string
    ''' from StringTable.GetString2. sourceRadioGroup, modeRadioGroup and _labelStep13 all name this
    ''' same label.
    ''' </summary>
    Friend WithEvents fileStepGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents importStepLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents confirmStepLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents detailGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents detailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grp_satir_kdv_tutari As DevExpress.XtraEditors.GroupControl
    Friend WithEvents selectionGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents selectStepLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picStep18 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStep18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picStep19 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStep19 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Spans 560 px at (8, 290) in the transfer group, below the last step rows at y 262 and inside
    ''' the group's 392-px height.
    ''' </summary>
    Friend progressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents grp_parti_kodu As DevExpress.XtraEditors.GroupControl
    Friend WithEvents finishStepLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp_miktar As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optionsStepGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents confirmTitleLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' 560 × 300 at (8, 52), so it ends at y 352, inside the 392-px group.
    ''' </summary>
    Friend WithEvents optionsCheckedListBox As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents transferButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents statusPictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents selectButton As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents fileListBox As DevExpress.XtraEditors.ListBoxControl
    ''' <summary>
    ''' Not a radio group but fileStepGroup's label, so reading its Tag gives the value set on that
    ''' label.
    ''' </summary>
    Friend WithEvents sourceRadioGroup As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Assigned siteListBox rather than an editor of its own.
    ''' </summary>
    Friend WithEvents codeEdit As DevExpress.XtraEditors.ListBoxControl
    ''' <summary>
    ''' A SimpleButton assigned transferButton. Properties read or set through this field act on the
    ''' transfer button.
    ''' </summary>
    Friend WithEvents overwriteCheckEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents progressPanel As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblStep9Status As DevExpress.XtraEditors.LabelControl
    Friend WithEvents submitButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents startButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents closeButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents counterEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents modeRadioGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents recordGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents selectionGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents loadProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents importProgress As DevExpress.XtraEditors.ProgressBarControl

    ''' <summary>
    ''' Declared without New, so this stays Nothing until it is assigned. Any lookup before that
    ''' throws NullReferenceException. Integer keys are not checked for duplicates or gaps here.
    ''' </summary>
    Private _groupControls As Dictionary(Of Integer, GroupControl)

    ''' <summary>
    ''' Dim at class level makes these Private to the form. The strings start as Nothing and the
    ''' Boolean starts as False until they are assigned. Code reading them early must allow for
    ''' Nothing.
    ''' </summary>
    Dim _sourceName As String
    Dim _backupFolder As String
    Dim _summaryText As String
    Dim _firstColumnValue As String
    Dim _secondColumnValue As String

    ''' <summary>
    ''' Starts False, so the form reads as not ready until this is set explicitly.
    ''' </summary>
    Dim _isReady As Boolean
    Dim _errorMessage As String
    Dim _databaseName As String

    ''' <summary>
    ''' InitializeComponent must stay the first step. Every control field is Nothing until it has
    ''' run, so any control access placed before it would fail.
    ''' </summary>
    Public Sub New()


        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()


        ' These run after InitializeComponent, so they override any image index the designer gave
        ' these labels. Above that call they would throw NullReferenceException, because the
        ' labels do not exist yet. What each index shows depends on the image collection bound to
        ' the label.
        _labelTransferPhoto.ImageOptions.ImageIndex = 32448

        _labelTransferWord.ImageOptions.ImageIndex = 32452

    End Sub


    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the finalizer calls this. In that case other managed objects
        ' must not be touched, so the component container is disposed only on an explicit Dispose.
        ' _components stays Nothing when the designer has added no components, so the Nothing
        ' check is required.
        If disposing AndAlso _components IsNot Nothing Then
            ' Only objects held by _components are released here. Controls created in
            ' InitializeComponent sit in Controls collections and are disposed along with the form
            ' through MyBase.Dispose.
            _components.Dispose()
        End If
        ' Called whether or not disposing is True, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
    Private Sub InitializeComponent()
        grp_stok_kodu = NewGroup("Başlangıç")
        grp_stok_aciklamasi = NewGroup("Yedekleme ve Kontroller")
        grp_miktar = NewGroup("Aktarım Seçenekleri")
        grp_satir_kdv_tutari = NewGroup("Eşleşmeyen Şantiyeler")
        grp_kdv_orani = NewGroup("Bilgi Düzeltme")
        grp_birim = NewGroup("Aktarım")
        grp_parti_kodu = NewGroup("Son Adım")
        introStepLabel = AddLabel(grp_stok_kodu, grp_stok_kodu.Text, 8, 28)
        checkStepLabel = AddLabel(grp_stok_aciklamasi, grp_stok_aciklamasi.Text, 8, 28)
        checkTitleLabel = AddLabel(grp_stok_aciklamasi, "Bağlantı", 32, 56)
        connectionStatusPicture = AddPicture(grp_stok_aciklamasi, 8, 80)
        connectionStatusLabel = AddLabel(grp_stok_aciklamasi, "Bağlantı durumu: ", 32, 80)
        versionStatusPicture = AddPicture(grp_stok_aciklamasi, 8, 104)
        updateStatusPicture = AddPicture(grp_stok_aciklamasi, 8, 128)
        updateStatusLabel = AddLabel(grp_stok_aciklamasi, "Güncelleme durumu: ", 32, 128)
        updateLinkLabel = AddLabel(grp_stok_aciklamasi, "Güncelle", 32, 152)
        updateLinkLabel.Visible = False
        statusPictureEdit = AddPicture(grp_stok_aciklamasi, 8, 176)
        statusLabelControl = AddLabel(grp_stok_aciklamasi, "Yedek klasörü: ", 32, 176)
        operationLabel = AddLabel(grp_stok_aciklamasi, "", 32, 200)
        optionsStepGroup = AddLabel(grp_miktar, grp_miktar.Text, 8, 28)
        optionsCheckedListBox = New DevExpress.XtraEditors.CheckedListBoxControl() With {.Location = New Point(8, 52), .Size = New Size(560, 300)}
        grp_miktar.Controls.Add(optionsCheckedListBox)
        selectStepLabel = AddLabel(grp_satir_kdv_tutari, grp_satir_kdv_tutari.Text, 8, 28)
        selectionGridControl = New DevExpress.XtraGrid.GridControl() With {.Location = New Point(8, 52), .Size = New Size(560, 270)}
        GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        selectionGridControl.MainView = GridView1
        grp_satir_kdv_tutari.Controls.Add(selectionGridControl)
        selectButton = AddButton(grp_satir_kdv_tutari, "Tümünü Seç", 8, 330)
        confirmButton = AddButton(grp_satir_kdv_tutari, "Sil", 120, 330)
        fileStepGroup = AddLabel(grp_kdv_orani, grp_kdv_orani.Text, 8, 28)
        fileStepGroup.Tag = StringTable.GetString2(130095)
        siteListBox = New DevExpress.XtraEditors.ListBoxControl() With {.Location = New Point(8, 52), .Size = New Size(270, 270)}
        detailGridControl = New DevExpress.XtraGrid.GridControl() With {.Location = New Point(290, 52), .Size = New Size(278, 270)}
        detailGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        detailGridControl.MainView = detailGridView
        grp_kdv_orani.Controls.AddRange(New Control() {siteListBox, detailGridControl})
        transferButton = AddButton(grp_kdv_orani, "Aktar", 8, 330)
        ' The file step's label carries the transfer mode in its Tag, and its one list serves the
        ' site, file and code reads; the transfer button is what the step enables.
        sourceRadioGroup = fileStepGroup
        fileListBox = siteListBox
        codeEdit = siteListBox
        overwriteCheckEdit = transferButton
        confirmStepLabel = AddLabel(grp_birim, grp_birim.Text, 8, 28)
        importStepLabel = AddLabel(grp_birim, "İçe Aktarım", 300, 28)
        confirmTitleLabel = AddLabel(grp_birim, "Aktarılacaklar", 8, 44)
        picStep1 = AddPicture(grp_birim, 8, 64)
        lblStep1 = AddLabel(grp_birim, "Adım 1", 32, 64)
        picStep2 = AddPicture(grp_birim, 8, 86)
        lblStep2 = AddLabel(grp_birim, "Adım 2", 32, 86)
        picStep3 = AddPicture(grp_birim, 8, 108)
        lblStep3 = AddLabel(grp_birim, "Adım 3", 32, 108)
        picStep4 = AddPicture(grp_birim, 8, 130)
        lblStep4 = AddLabel(grp_birim, "Adım 4", 32, 130)
        picStep5 = AddPicture(grp_birim, 8, 152)
        lblStep5 = AddLabel(grp_birim, "Adım 5", 32, 152)
        picStep6 = AddPicture(grp_birim, 8, 174)
        lblStep6 = AddLabel(grp_birim, "Adım 6", 32, 174)
        picStep7 = AddPicture(grp_birim, 8, 196)
        lblStep7 = AddLabel(grp_birim, "Adım 7", 32, 196)
        picStep8 = AddPicture(grp_birim, 8, 218)
        lblStep8 = AddLabel(grp_birim, "Adım 8", 32, 218)
        picStep9 = AddPicture(grp_birim, 8, 240)
        lblStep9 = AddLabel(grp_birim, "Adım 9", 32, 240)
        picStep10 = AddPicture(grp_birim, 8, 262)
        lblStep10 = AddLabel(grp_birim, "Adım 10", 32, 262)
        picStep11 = AddPicture(grp_birim, 288, 64)
        lblStep11 = AddLabel(grp_birim, "Adım 11", 312, 64)
        picStep12 = AddPicture(grp_birim, 288, 86)
        lblStep12 = AddLabel(grp_birim, "Adım 12", 312, 86)
        picStep13 = AddPicture(grp_birim, 288, 108)
        lblStep13 = AddLabel(grp_birim, "Adım 13", 312, 108)
        picStep14 = AddPicture(grp_birim, 288, 130)
        lblStep14 = AddLabel(grp_birim, "Adım 14", 312, 130)
        picStep15 = AddPicture(grp_birim, 288, 152)
        lblStep15 = AddLabel(grp_birim, "Adım 15", 312, 152)
        picStep16 = AddPicture(grp_birim, 288, 174)
        lblStep16 = AddLabel(grp_birim, "Adım 16", 312, 174)
        picStep17 = AddPicture(grp_birim, 288, 196)
        lblStep17 = AddLabel(grp_birim, "Adım 17", 312, 196)
        picStep18 = AddPicture(grp_birim, 288, 218)
        lblStep18 = AddLabel(grp_birim, "Adım 18", 312, 218)
        picStep19 = AddPicture(grp_birim, 288, 240)
        lblStep19 = AddLabel(grp_birim, "Adım 19", 312, 240)
        lblStep8Status = AddLabel(grp_birim, "", 150, 218)
        lblStep9Status = AddLabel(grp_birim, "", 150, 240)
        progressBar = New DevExpress.XtraEditors.ProgressBarControl() With {.Location = New Point(8, 290), .Size = New Size(560, 20)}
        grp_birim.Controls.Add(progressBar)
        progressPanel = progressBar
        finishStepLabel = AddLabel(grp_parti_kodu, grp_parti_kodu.Text, 8, 28)
        stepSpinEdit = New DevExpress.XtraEditors.SpinEdit() With {.Location = New Point(8, 408), .Visible = False}
        backButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "< Geri", .Location = New Point(330, 408), .Size = New Size(80, 24)}
        nextButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "İleri >", .Location = New Point(416, 408), .Size = New Size(80, 24)}
        cancelButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "İptal", .Location = New Point(502, 408), .Size = New Size(80, 24)}
        ' The declared names for these controls, and the other names the code uses.
        _groupStart = grp_stok_kodu
        _labelStep3 = checkStepLabel
        _labelStep2 = introStepLabel
        _buttonNext = nextButton
        _buttonBack = backButton
        _buttonCancel = cancelButton
        _countSpin = stepSpinEdit
        _groupBackup = grp_stok_aciklamasi
        _labelBackupData = checkTitleLabel
        _pictureStep1 = connectionStatusPicture
        _labelSiteCheck = connectionStatusLabel
        _labelMobileCheck = updateStatusLabel
        _pictureStep2 = versionStatusPicture
        _pictureStep3 = updateStatusPicture
        _labelStep1 = statusLabelControl
        _labelProceed1 = updateLinkLabel
        _groupViewCreation = grp_birim
        _pictureV10 = picStep10
        _pictureV9 = picStep9
        _pictureV8 = picStep8
        _pictureV7 = picStep7
        _pictureV6 = picStep6
        _pictureV5 = picStep5
        _pictureV3 = picStep3
        _pictureV4 = picStep4
        _pictureV2 = picStep2
        _pictureV1 = picStep1
        _labelDataPreparation = lblStep1
        _labelTransferMobile = lblStep2
        _labelTransferExtraInfo = lblStep3
        _labelProceed2 = lblStep8Status
        _labelTransferTask = lblStep4
        _labelTransferNotes = lblStep5
        _labelTransferPhoto = lblStep6
        _labelTransferProgressPayment = lblStep7
        _labelTransferConstruction = lblStep8
        _labelTransferManufacturing = lblStep9
        _labelTransferCoordinates = lblStep10
        _pictureV12 = picStep12
        _pictureV11 = picStep11
        _pictureV13 = picStep13
        _labelTransferStructureDef = lblStep11
        _labelTransferDate = lblStep12
        _labelTransferContacts = lblStep13
        _pictureV15 = picStep15
        _pictureV14 = picStep14
        _labelTransferUserPermissions = lblStep14
        _labelTransferWord = lblStep15
        _pictureV16 = picStep16
        _labelTransferCorrespondence = lblStep16
        _pictureV17 = picStep17
        _labelTransferReport = lblStep17
        _groupInfoCorrection = grp_kdv_orani
        _buttonMatch = confirmButton
        _listBoxBuilding2000 = siteListBox
        _labelStep13 = fileStepGroup
        _labelStep16 = importStepLabel
        _labelStep14 = confirmStepLabel
        _gridBuilding = detailGridControl
        _gridViewBuilding = detailGridView
        _groupUnmatchedSites = grp_satir_kdv_tutari
        _gridUnmatchedSites = selectionGridControl
        _gridViewUnmatchedSites = GridView1
        _labelStep17 = selectStepLabel
        _pictureV18 = picStep18
        _labelTransferSiteCheck = lblStep18
        _pictureV19 = picStep19
        _labelTransferCorrespondenceFile = lblStep19
        _progressBar = progressBar
        _groupFinalStep = grp_parti_kodu
        _labelStep20 = finishStepLabel
        _groupTransferOptions = grp_miktar
        _headerLabel = optionsStepGroup
        _labelStep15 = confirmTitleLabel
        _checkedListTransferOptions = optionsCheckedListBox
        _buttonSiteTransfer = transferButton
        _firstPicture = statusPictureEdit
        _buttonSelectAll = selectButton
        submitButton = nextButton
        startButton = nextButton
        saveButton = nextButton
        closeButton = cancelButton
        counterEdit = stepSpinEdit
        modeRadioGroup = sourceRadioGroup
        recordGridView = detailGridView
        selectionGridView = GridView1
        loadProgressBar = progressBar
        importProgress = progressBar
        Me.SuspendLayout()
        Me.Controls.AddRange(New Control() {grp_stok_kodu, grp_stok_aciklamasi, grp_miktar, grp_satir_kdv_tutari, grp_kdv_orani, grp_birim, grp_parti_kodu, stepSpinEdit, backButton, nextButton, cancelButton})
        Me.ClientSize = New Size(594, 442)
        Me.Name = "ImportForm"
        Me.StartPosition = FormStartPosition.CenterScreen
        AddHandler Me.Load, AddressOf SetupGroupControls
        AddHandler Me.FormClosing, AddressOf HandleFormClosing
        AddHandler stepSpinEdit.EditValueChanged, AddressOf OnStepChanged
        AddHandler nextButton.Click, AddressOf OnNextClick
        AddHandler backButton.Click, AddressOf OnBackClick
        AddHandler cancelButton.Click, AddressOf ConfirmExit
        AddHandler updateLinkLabel.Click, AddressOf OnUpdateLinkClick
        AddHandler transferButton.Click, AddressOf OnTransferClick
        AddHandler confirmButton.Click, AddressOf OnConfirmClick
        AddHandler selectButton.Click, AddressOf ToggleSelection
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Every group gets the same bounds inside the 594 × 442 client area. A group at (8, 8) with
    ''' size 578 × 392 ends at x 586 and y 400, which leaves an 8 px right margin and room for the
    ''' button row at y 408. Those 24-px buttons end at 432. Groups start hidden, so showing one is
    ''' what picks the visible step.
    ''' </summary>
    Private Shared Function NewGroup(caption As String) As GroupControl
        Return New GroupControl() With {.Text = caption, .Location = New Point(8, 8), .Size = New Size(578, 392), .Visible = False}
    End Function

    ''' <summary>
    ''' The location is relative to the group, because the label joins the group's Controls, not the
    ''' form's. No size is set here. Returning the label lets the caller keep it in a field.
    ''' </summary>
    Private Shared Function AddLabel(group As GroupControl, caption As String, x As Integer, y As Integer) As LabelControl
        Dim label As New LabelControl() With {.Text = caption, .Location = New Point(x, y)}
        group.Controls.Add(label)
        Return label
    End Function

    ''' <summary>
    ''' Icons are 18 × 18 and start hidden. Callers place each label 24 px right of its icon (x 8 to
    ''' 32, or 288 to 312), so an icon leaves a 6 px gap before its text.
    ''' </summary>
    Private Shared Function AddPicture(group As GroupControl, x As Integer, y As Integer) As PictureEdit
        Dim picture As New PictureEdit() With {.Location = New Point(x, y), .Size = New Size(18, 18), .Visible = False}
        group.Controls.Add(picture)
        Return picture
    End Function

    ''' <summary>
    ''' Buttons are 100 × 24 in group coordinates. At y 330 they sit just below the 270-px-tall
    ''' grids and lists that start at y 52 and end at 322.
    ''' </summary>
    Private Shared Function AddButton(group As GroupControl, caption As String, x As Integer, y As Integer) As SimpleButton
        Dim button As New SimpleButton() With {.Text = caption, .Location = New Point(x, y), .Size = New Size(100, 24)}
        group.Controls.Add(button)
        Return button
    End Function
End Class
