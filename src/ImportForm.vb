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
    Friend WithEvents _labelStep2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _buttonNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _buttonBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _buttonCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _countSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _groupBackup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labelBackupData As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureStep1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelSiteCheck As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelMobileCheck As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureStep2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _pictureStep3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelStep1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelProceed1 As DevExpress.XtraEditors.LabelControl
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
    Friend WithEvents _pictureV1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelDataPreparation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferMobile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelTransferExtraInfo As DevExpress.XtraEditors.LabelControl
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
    Friend WithEvents _buttonMatch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _listBoxBuilding2000 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents _labelStep13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelNext As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _gridBuilding As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridViewBuilding As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _groupUnmatchedSites As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _gridUnmatchedSites As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridViewUnmatchedSites As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _labelStep17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV18 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferSiteCheck As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV19 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelTransferCorrespondenceFile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _progressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents _groupFinalStep As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labelStep20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _groupTransferOptions As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _headerLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelStep15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _checkedListTransferOptions As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents _behaviorManager As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents _buttonSiteTransfer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _firstPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _accountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _pictureV21 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _bankLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _buttonSelectAll As DevExpress.XtraEditors.SimpleButton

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
            _components.Dispose()
        End If
        ' Called whether or not disposing is True, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
