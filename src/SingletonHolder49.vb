Imports DevExpress.XtraEditors

Friend NotInheritable Class SingletonHolder49
    Friend Shared Sub Apply(browser As WebBrowser, url As String)
        browser.Navigate(url)
    End Sub
    Friend Shared Sub Navigate(browser As WebBrowser, url As String)
        browser.Navigate(url)
    End Sub
    Friend Shared Sub SetValue(edit As BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
