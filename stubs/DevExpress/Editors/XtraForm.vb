' Stands in for DevExpress: DevExpress.XtraEditors.XtraForm.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
