' Stands in for DevExpress: DevExpress.XtraEditors.DropDownButton, a SimpleButton that may show a drop-down.
Namespace DevExpress.XtraEditors
    Public Class DropDownButton
        Inherits SimpleButton
        Public Property DropDownControl As Object
    End Class
End Namespace
