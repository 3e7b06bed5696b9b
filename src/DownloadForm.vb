Partial Public NotInheritable Class DownloadForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class follow whatever control is assigned here;
    ''' assigning another instance moves the handlers to it, and Nothing detaches them.
    ''' </summary>
    Friend WithEvents ApplyButton As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' This field hides the inherited Form.CancelButton property, so inside this class the name
    ''' means the field; the form's Escape-key button is reached through MyBase.CancelButton.
    ''' </summary>
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents BrowseButton As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents LogoPicture As DevExpress.XtraEditors.PictureEdit

    Friend WithEvents HeaderPanel As DevExpress.XtraEditors.PanelControl

    Friend WithEvents TitleLabel2 As DevExpress.XtraEditors.LabelControl

    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents HelpLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents FooterPanel As DevExpress.XtraEditors.PanelControl

    Friend WithEvents VersionLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl

    Friend WithEvents FormatRadioGroup As DevExpress.XtraEditors.RadioGroup

    Friend WithEvents PathLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents PathTextBox As DevExpress.XtraEditors.TextEdit

    Friend WithEvents NameTextBox As DevExpress.XtraEditors.TextEdit

    Friend WithEvents ErrorLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents DetailLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents ProgressBar As DevExpress.XtraEditors.ProgressBarControl

    Friend WithEvents CountLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents SizeLabel As DevExpress.XtraEditors.LabelControl

    Friend WithEvents ContentPanel As DevExpress.XtraEditors.PanelControl

    Friend WithEvents NoteLabel As DevExpress.XtraEditors.LabelControl

    Public Sub New()
        InitializeComponent()
        _webClient = New Net.WebClient()
        AddHandler _webClient.DownloadProgressChanged, AddressOf OnDownloadProgressChanged
        AddHandler _webClient.DownloadFileCompleted, AddressOf OnDownloadCompleted
    End Sub
End Class
