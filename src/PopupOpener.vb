Friend NotInheritable Class PopupOpener
    Public Shared Sub Execute(edit As DevExpress.XtraEditors.PopupBaseEdit)
        edit.ShowPopup()
    End Sub
End Class
