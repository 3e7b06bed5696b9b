Partial Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents OptionsGroup2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TitleLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PathLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SizeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CountLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ValueLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UnitLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HintLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BrowseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CountSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DetailsGroup2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents HeaderLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PreviewPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents FooterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ErrorLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LogoPicture2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents IconPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents VersionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AuthorLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AdvancedGroup As DevExpress.XtraEditors.GroupControl
End Class
