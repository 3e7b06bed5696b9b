Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NavigationElement3 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents HeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SubtitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HintLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NoteLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenu3 As ContextMenuStrip
    Friend WithEvents FirstMenuItem2 As ToolStripMenuItem
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents ThirdMenuItem2 As ToolStripMenuItem
    Friend WithEvents FourthMenuItem2 As ToolStripMenuItem
    Friend WithEvents FifthMenuItem3 As ToolStripMenuItem
    Friend WithEvents SixthMenuItem2 As ToolStripMenuItem
    Friend WithEvents SeventhMenuItem As ToolStripMenuItem
    Friend WithEvents EighthMenuItem2 As ToolStripMenuItem
    Friend WithEvents NinthMenuItem As ToolStripMenuItem
End Class
