' Stands in for DevExpress: DevExpress.XtraEditors.XtraUserControl.
Namespace DevExpress.XtraEditors
    Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
