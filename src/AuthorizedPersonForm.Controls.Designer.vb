Partial Class AuthorizedPersonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TextField1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Group1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Group2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextField12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextField13 As DevExpress.XtraEditors.TextEdit
End Class
