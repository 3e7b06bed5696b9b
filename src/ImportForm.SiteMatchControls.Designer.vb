Partial Public NotInheritable Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LogoPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FooterPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SubtitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HeaderGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ItemsListBox As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents StatusLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DescriptionLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NoteLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SecondaryGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FilterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TotalLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThumbnailPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ErrorLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BannerPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents HintLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LoadProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents VersionLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AuthorLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FooterGroup As DevExpress.XtraEditors.GroupControl
End Class
