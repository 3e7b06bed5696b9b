Partial Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents HeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SubHeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OptionsCheckedList As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Behaviors As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents TransferSiteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FirstPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents AccountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BankLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SelectAllButton As DevExpress.XtraEditors.SimpleButton
End Class
