Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents Browser As System.Windows.Forms.WebBrowser
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents PrimaryButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers can touch Browser and the
    ''' controls directly.
    ''' </summary>
    Public WithEvents UpdateTimer As System.Windows.Forms.Timer
    Public WithEvents RefreshTimer As System.Windows.Forms.Timer
    Public WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents SecondaryButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' In this class, CancelButton and HelpButton name these fields and hide the Form properties of
    ''' the same name.
    ''' </summary>
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HelpButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ApplyButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResetButton As DevExpress.XtraEditors.SimpleButton

End Class
