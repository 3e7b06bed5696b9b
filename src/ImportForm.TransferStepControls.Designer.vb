Partial Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PictureEdit01 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit02 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit03 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit04 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit05 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit06 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit07 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit08 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit09 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit10 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl01 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl02 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl03 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl04 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl05 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl06 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl07 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl08 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl09 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit11 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit12 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit13 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit14 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit15 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
End Class
