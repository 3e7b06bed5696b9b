Imports DevExpress.XtraEditors

Friend NotInheritable Class TypeHolder104
    Friend Shared Function GetBrowserUrl(browser As WebBrowser) As Uri
        Return browser.Url
    End Function
    Friend Shared Function GetValue(browser As WebBrowser) As Uri
        Return browser.Url
    End Function
    Friend Shared Function GetValue(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
End Class
