' Stands in for DevExpress: DevExpress.XtraEditors.PopupBaseEdit, the editors whose button opens a popup; ShowPopup opens it.
Namespace DevExpress.XtraEditors
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Public Sub ShowPopup()
            OnButtonPressed(Nothing)
        End Sub
    End Class
End Namespace
