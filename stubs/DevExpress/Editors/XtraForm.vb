' Stands in for DevExpress: DevExpress.XtraEditors.XtraForm.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class
End Namespace
