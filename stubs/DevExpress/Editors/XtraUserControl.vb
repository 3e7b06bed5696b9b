' Stands in for DevExpress: DevExpress.XtraEditors.XtraUserControl.
Namespace DevExpress.XtraEditors
    Public Class XtraUserControl
        Inherits UserControl
    End Class
End Namespace
